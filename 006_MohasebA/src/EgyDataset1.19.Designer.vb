Option Strict Off
Option Explicit On

Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class INCOMEMENURow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB6' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB7' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB8' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB9' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB10' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB11' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB12' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB13' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB14' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB15' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB16() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB16' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB17() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB17' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB2Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB2Null()
            Me(Me.tableINCOMEMENU.MOHASEB2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB3Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB3Null()
            Me(Me.tableINCOMEMENU.MOHASEB3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB4Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB4Null()
            Me(Me.tableINCOMEMENU.MOHASEB4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB5Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB5Null()
            Me(Me.tableINCOMEMENU.MOHASEB5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB6Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB6Null()
            Me(Me.tableINCOMEMENU.MOHASEB6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB7Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB7Null()
            Me(Me.tableINCOMEMENU.MOHASEB7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB8Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB8Null()
            Me(Me.tableINCOMEMENU.MOHASEB8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB9Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB9Null()
            Me(Me.tableINCOMEMENU.MOHASEB9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB10Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB10Null()
            Me(Me.tableINCOMEMENU.MOHASEB10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB11Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB11Null()
            Me(Me.tableINCOMEMENU.MOHASEB11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB12Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB12Null()
            Me(Me.tableINCOMEMENU.MOHASEB12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB13Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB13Null()
            Me(Me.tableINCOMEMENU.MOHASEB13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB14Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB14Null()
            Me(Me.tableINCOMEMENU.MOHASEB14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB15Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB15Null()
            Me(Me.tableINCOMEMENU.MOHASEB15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB16Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB16Null()
            Me(Me.tableINCOMEMENU.MOHASEB16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB17Null() As Boolean
            Return Me.IsNull(Me.tableINCOMEMENU.MOHASEB17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB17Null()
            Me(Me.tableINCOMEMENU.MOHASEB17Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SALARIESRow
        Inherits Global.System.Data.DataRow
        
        Private tableSALARIES As SALARIESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSALARIES = CType(Me.Table,SALARIESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableSALARIES.CODEColumn),String)
            End Get
            Set
                Me(Me.tableSALARIES.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.OFFICERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERNAME' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.OFFICERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALARYMONTH() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.SALARYMONTHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALARYMONTH' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.SALARYMONTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BASICSALARY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.BASICSALARYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASICSALARY' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.BASICSALARYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BONUSPECENT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.BONUSPECENTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BONUSPECENT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.BONUSPECENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BONUSAMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.BONUSAMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BONUSAMOUNT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.BONUSAMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INDUCEMENTPERCENT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.INDUCEMENTPERCENTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INDUCEMENTPERCENT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.INDUCEMENTPERCENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INDUCEMENTAMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.INDUCEMENTAMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INDUCEMENTAMOUNT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.INDUCEMENTAMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRAHOURS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.EXTRAHOURSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRAHOURS' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.EXTRAHOURSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRAAMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.EXTRAAMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRAAMOUNT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.EXTRAAMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECOMPENSE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.RECOMPENSEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECOMPENSE' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.RECOMPENSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WORKBENEFIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.WORKBENEFITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORKBENEFIT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.WORKBENEFITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSPORTBENEFIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.TRANSPORTBENEFITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRANSPORTBENEFIT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.TRANSPORTBENEFITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOUSEBENEFIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.HOUSEBENEFITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HOUSEBENEFIT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.HOUSEBENEFITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTHERBENEFIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.OTHERBENEFITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHERBENEFIT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.OTHERBENEFITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGEDSALARY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.CHANGEDSALARYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHANGEDSALARY' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.CHANGEDSALARYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSURANCEAMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.INSURANCEAMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INSURANCEAMOUNT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.INSURANCEAMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WORKTAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.WORKTAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORKTAX' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.WORKTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADVANCEDPAYMENT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALARIES.ADVANCEDPAYMENTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADVANCEDPAYMENT' in table 'SALARIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALARIES.ADVANCEDPAYMENTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
