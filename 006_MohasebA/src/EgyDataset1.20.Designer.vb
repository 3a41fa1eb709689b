Option Strict Off
Option Explicit On

Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SALARIESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUNISHMENTAMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.PUNISHMENTAMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PUNISHMENTAMOUNT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.PUNISHMENTAMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ABSENCEAMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.ABSENCEAMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ABSENCEAMOUNT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.ABSENCEAMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALARYDELAYAMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.SALARYDELAYAMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALARYDELAYAMOUNT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.SALARYDELAYAMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTHERDISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.OTHERDISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHERDISCOUNT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.OTHERDISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NETSALARY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.NETSALARYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETSALARY' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.NETSALARYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.REVIEWDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWDATE' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.REVIEWDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERNAMENull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.OFFICERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERNAMENull()
            Me(Me.tableSALARIES.OFFICERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSALARYMONTHNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.SALARYMONTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSALARYMONTHNull()
            Me(Me.tableSALARIES.SALARYMONTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBASICSALARYNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.BASICSALARYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBASICSALARYNull()
            Me(Me.tableSALARIES.BASICSALARYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBONUSPECENTNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.BONUSPECENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBONUSPECENTNull()
            Me(Me.tableSALARIES.BONUSPECENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBONUSAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.BONUSAMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBONUSAMOUNTNull()
            Me(Me.tableSALARIES.BONUSAMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINDUCEMENTPERCENTNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.INDUCEMENTPERCENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINDUCEMENTPERCENTNull()
            Me(Me.tableSALARIES.INDUCEMENTPERCENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINDUCEMENTAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.INDUCEMENTAMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINDUCEMENTAMOUNTNull()
            Me(Me.tableSALARIES.INDUCEMENTAMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRAHOURSNull() As Boolean
            Return Me.IsNull(Me.tableSALARIES.EXTRAHOURSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRAHOURSNull()
            Me(Me.tableSALARIES.EXTRAHOURSColumn) = Global.System.Convert.DBNull
        End Sub
        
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
    Partial Public Class TELEPHONERow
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
        Public Property [TYPE]() As String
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
        
    End Class
    
End Class
