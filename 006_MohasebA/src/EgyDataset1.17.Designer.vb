Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CUSTOMERSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTOMERS.EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL' in table 'CUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTOMERS.EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMERNOWBALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCUSTOMERS.CUSTOMERNOWBALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMERNOWBALANCE' in table 'CUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTOMERS.CUSTOMERNOWBALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMERNAMENull() As Boolean
            Return Me.IsNull(Me.tableCUSTOMERS.CUSTOMERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMERNAMENull()
            Me(Me.tableCUSTOMERS.CUSTOMERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACTNAMENull() As Boolean
            Return Me.IsNull(Me.tableCUSTOMERS.CONTACTNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACTNAMENull()
            Me(Me.tableCUSTOMERS.CONTACTNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACTTITLENull() As Boolean
            Return Me.IsNull(Me.tableCUSTOMERS.CONTACTTITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACTTITLENull()
            Me(Me.tableCUSTOMERS.CONTACTTITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableCUSTOMERS.ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDRESSNull()
            Me(Me.tableCUSTOMERS.ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONENull() As Boolean
            Return Me.IsNull(Me.tableCUSTOMERS.PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONENull()
            Me(Me.tableCUSTOMERS.PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableCUSTOMERS.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tableCUSTOMERS.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOBILENull() As Boolean
            Return Me.IsNull(Me.tableCUSTOMERS.MOBILEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOBILENull()
            Me(Me.tableCUSTOMERS.MOBILEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMAILNull() As Boolean
            Return Me.IsNull(Me.tableCUSTOMERS.EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMAILNull()
            Me(Me.tableCUSTOMERS.EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMERNOWBALANCENull() As Boolean
            Return Me.IsNull(Me.tableCUSTOMERS.CUSTOMERNOWBALANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMERNOWBALANCENull()
            Me(Me.tableCUSTOMERS.CUSTOMERNOWBALANCEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EMPLOYEESRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMPLOYEES As EMPLOYEESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMPLOYEES = CType(Me.Table,EMPLOYEESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERCODE() As String
            Get
                Return CType(Me(Me.tableEMPLOYEES.OFFICERCODEColumn),String)
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERNAME' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERNATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERNATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERNATION' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERNATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERBIRTH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERBIRTHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERBIRTH' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERBIRTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERSOCIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERSOCIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERSOCIAL' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERSOCIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERADDRESS' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERPHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERPHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERPHONE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERCRTIFICATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERCRTIFICATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERCRTIFICATE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERCRTIFICATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERDEPARTMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERDEPARTMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERDEPARTMENT' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERDEPARTMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERWORKBEGIN() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERWORKBEGINColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERWORKBEGIN' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERWORKBEGINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERWORKFINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERWORKFINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERWORKFINISH' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERWORKFINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERPOSITION() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERPOSITIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERPOSITION' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERPOSITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERINSURANCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERINSURANCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERINSURANCE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERINSURANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERWAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERWARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERWAR' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERWARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERHPREVIOUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERHPREVIOUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERHPREVIOUS' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERHPREVIOUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERHYEAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERHYEARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERHYEAR' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERHYEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERHTOTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERHTOTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERHTOTAL' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERHTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERHABSENCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERHABSENCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERHABSENCE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERHABSENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERHDISCOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERHDISCOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERHDISCOUNT' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERHDISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERHWITHOUTSALARY() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERHWITHOUTSALARYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERHWITHOUTSALARY' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERHWITHOUTSALARYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERNAMENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERNAMENull()
            Me(Me.tableEMPLOYEES.OFFICERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERNATIONNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERNATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERNATIONNull()
            Me(Me.tableEMPLOYEES.OFFICERNATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERBIRTHNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERBIRTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERBIRTHNull()
            Me(Me.tableEMPLOYEES.OFFICERBIRTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERSOCIALNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERSOCIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERSOCIALNull()
            Me(Me.tableEMPLOYEES.OFFICERSOCIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERADDRESSNull()
            Me(Me.tableEMPLOYEES.OFFICERADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERPHONENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERPHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERPHONENull()
            Me(Me.tableEMPLOYEES.OFFICERPHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERCRTIFICATENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERCRTIFICATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERCRTIFICATENull()
            Me(Me.tableEMPLOYEES.OFFICERCRTIFICATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERDEPARTMENTNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERDEPARTMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERDEPARTMENTNull()
            Me(Me.tableEMPLOYEES.OFFICERDEPARTMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERWORKBEGINNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERWORKBEGINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERWORKBEGINNull()
            Me(Me.tableEMPLOYEES.OFFICERWORKBEGINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERWORKFINISHNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERWORKFINISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERWORKFINISHNull()
            Me(Me.tableEMPLOYEES.OFFICERWORKFINISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERPOSITIONNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERPOSITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERPOSITIONNull()
            Me(Me.tableEMPLOYEES.OFFICERPOSITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERINSURANCENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERINSURANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERINSURANCENull()
            Me(Me.tableEMPLOYEES.OFFICERINSURANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERWARNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERWARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERWARNull()
            Me(Me.tableEMPLOYEES.OFFICERWARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERHPREVIOUSNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERHPREVIOUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERHPREVIOUSNull()
            Me(Me.tableEMPLOYEES.OFFICERHPREVIOUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERHYEARNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERHYEARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERHYEARNull()
            Me(Me.tableEMPLOYEES.OFFICERHYEARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERHTOTALNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERHTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERHTOTALNull()
            Me(Me.tableEMPLOYEES.OFFICERHTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERHABSENCENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERHABSENCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERHABSENCENull()
            Me(Me.tableEMPLOYEES.OFFICERHABSENCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERHDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERHDISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERHDISCOUNTNull()
            Me(Me.tableEMPLOYEES.OFFICERHDISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERHWITHOUTSALARYNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERHWITHOUTSALARYColumn)
        End Function
        
    End Class
    
End Class
