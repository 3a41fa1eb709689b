Option Strict Off
Option Explicit On

Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SALARIESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRAAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.EXTRAAMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRAAMOUNTNull()
            Me(Me.tableSALARIES.EXTRAAMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECOMPENSENull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.RECOMPENSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECOMPENSENull()
            Me(Me.tableSALARIES.RECOMPENSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWORKBENEFITNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.WORKBENEFITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWORKBENEFITNull()
            Me(Me.tableSALARIES.WORKBENEFITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRANSPORTBENEFITNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.TRANSPORTBENEFITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRANSPORTBENEFITNull()
            Me(Me.tableSALARIES.TRANSPORTBENEFITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHOUSEBENEFITNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.HOUSEBENEFITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHOUSEBENEFITNull()
            Me(Me.tableSALARIES.HOUSEBENEFITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTHERBENEFITNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.OTHERBENEFITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTHERBENEFITNull()
            Me(Me.tableSALARIES.OTHERBENEFITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGEDSALARYNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.CHANGEDSALARYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGEDSALARYNull()
            Me(Me.tableSALARIES.CHANGEDSALARYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSURANCEAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.INSURANCEAMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSURANCEAMOUNTNull()
            Me(Me.tableSALARIES.INSURANCEAMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWORKTAXNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.WORKTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWORKTAXNull()
            Me(Me.tableSALARIES.WORKTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADVANCEDPAYMENTNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.ADVANCEDPAYMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADVANCEDPAYMENTNull()
            Me(Me.tableSALARIES.ADVANCEDPAYMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUNISHMENTAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.PUNISHMENTAMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUNISHMENTAMOUNTNull()
            Me(Me.tableSALARIES.PUNISHMENTAMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsABSENCEAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.ABSENCEAMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetABSENCEAMOUNTNull()
            Me(Me.tableSALARIES.ABSENCEAMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSALARYDELAYAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.SALARYDELAYAMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSALARYDELAYAMOUNTNull()
            Me(Me.tableSALARIES.SALARYDELAYAMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTHERDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.OTHERDISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTHERDISCOUNTNull()
            Me(Me.tableSALARIES.OTHERDISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNETSALARYNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.NETSALARYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNETSALARYNull()
            Me(Me.tableSALARIES.NETSALARYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.USERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERNAMENull()
            Me(Me.tableSALARIES.USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWERNAMENull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.REVIEWERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWERNAMENull()
            Me(Me.tableSALARIES.REVIEWERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWDATENull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.REVIEWDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWDATENull()
            Me(Me.tableSALARIES.REVIEWDATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SALESEMPLOYEESRow
        Inherits Global.System.Data.DataRow
        
        Private tableSALESEMPLOYEES As SALESEMPLOYEESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSALESEMPLOYEES = CType(Me.Table,SALESEMPLOYEESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableSALESEMPLOYEES.CODEColumn),String)
            End Get
            Set
                Me(Me.tableSALESEMPLOYEES.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESEMPLOYEES.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'SALESEMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESEMPLOYEES.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESEMPLOYEES.ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS' in table 'SALESEMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESEMPLOYEES.ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESEMPLOYEES.PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE' in table 'SALESEMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESEMPLOYEES.PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESEMPLOYEES.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAX' in table 'SALESEMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESEMPLOYEES.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOBILE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESEMPLOYEES.MOBILEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOBILE' in table 'SALESEMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESEMPLOYEES.MOBILEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableSALESEMPLOYEES.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableSALESEMPLOYEES.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableSALESEMPLOYEES.ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDRESSNull()
            Me(Me.tableSALESEMPLOYEES.ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONENull() As Boolean
            Return Me.IsNull(Me.tableSALESEMPLOYEES.PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONENull()
            Me(Me.tableSALESEMPLOYEES.PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableSALESEMPLOYEES.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tableSALESEMPLOYEES.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOBILENull() As Boolean
            Return Me.IsNull(Me.tableSALESEMPLOYEES.MOBILEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOBILENull()
            Me(Me.tableSALESEMPLOYEES.MOBILEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TELEPHONERow
        Inherits Global.System.Data.DataRow
        
        Private tableTELEPHONE As TELEPHONEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTELEPHONE = CType(Me.Table,TELEPHONEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableTELEPHONE.CODEColumn),String)
            End Get
            Set
                Me(Me.tableTELEPHONE.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELEPHONE.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'TELEPHONE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELEPHONE.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELEPHONENO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELEPHONE.TELEPHONENOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TELEPHONENO' in table 'TELEPHONE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELEPHONE.TELEPHONENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELEPHONE.ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS' in table 'TELEPHONE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELEPHONE.ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELEPHONE.TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE' in table 'TELEPHONE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELEPHONE.TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELEPHONE.NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTES' in table 'TELEPHONE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELEPHONE.NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableTELEPHONE.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableTELEPHONE.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTELEPHONENONull() As Boolean
            Return Me.IsNull(Me.tableTELEPHONE.TELEPHONENOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTELEPHONENONull()
            Me(Me.tableTELEPHONE.TELEPHONENOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableTELEPHONE.ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDRESSNull()
            Me(Me.tableTELEPHONE.ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPENull() As Boolean
            Return Me.IsNull(Me.tableTELEPHONE.TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPENull()
            Me(Me.tableTELEPHONE.TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTESNull() As Boolean
            Return Me.IsNull(Me.tableTELEPHONE.NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTESNull()
            Me(Me.tableTELEPHONE.NOTESColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class USERSRow
        Inherits Global.System.Data.DataRow
        
        Private tableUSERS As USERSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUSERS = CType(Me.Table,USERSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBCODE() As String
            Get
                Return CType(Me(Me.tableUSERS.MOHASEBCODEColumn),String)
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBUSERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBUSERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBUSERNAME' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBUSERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBPASSWORD() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBPASSWORDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBPASSWORD' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBPASSWORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBADD() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBADDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBADD' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBADDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBEDIT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBEDITColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBEDIT' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBEDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBDELETE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBDELETEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBDELETE' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBDELETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBMENU1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBMENU1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBMENU1' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBMENU1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBMENU2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBMENU2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBMENU2' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBMENU2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBMENU3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBMENU3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBMENU3' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBMENU3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBMENU4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBMENU4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBMENU4' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBMENU4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBMENU5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBMENU5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBMENU5' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBMENU5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBMENU6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBMENU6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBMENU6' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBMENU6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBMENU7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBMENU7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBMENU7' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBMENU7Column) = value
            End Set
        End Property
        
    End Class
    
End Class
