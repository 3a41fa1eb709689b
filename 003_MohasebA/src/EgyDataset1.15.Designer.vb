Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EXTRAWORKRow
        Inherits Global.System.Data.DataRow
        
        Private tableEXTRAWORK As EXTRAWORKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableEXTRAWORK.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'EXTRAWORK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXTRAWORK.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEXTRAWORK.REVIEWDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWDATE' in table 'EXTRAWORK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXTRAWORK.REVIEWDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERNAMENull() As Boolean
            Return Me.IsNull(Me.tableEXTRAWORK.OFFICERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERNAMENull()
            Me(Me.tableEXTRAWORK.OFFICERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERMONTHNull() As Boolean
            Return Me.IsNull(Me.tableEXTRAWORK.OFFICERMONTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERMONTHNull()
            Me(Me.tableEXTRAWORK.OFFICERMONTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERTIMEINNull() As Boolean
            Return Me.IsNull(Me.tableEXTRAWORK.OFFICERTIMEINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERTIMEINNull()
            Me(Me.tableEXTRAWORK.OFFICERTIMEINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERTIMEOUTNull() As Boolean
            Return Me.IsNull(Me.tableEXTRAWORK.OFFICERTIMEOUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERTIMEOUTNull()
            Me(Me.tableEXTRAWORK.OFFICERTIMEOUTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWORKHOURSNull() As Boolean
            Return Me.IsNull(Me.tableEXTRAWORK.WORKHOURSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWORKHOURSNull()
            Me(Me.tableEXTRAWORK.WORKHOURSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRAHOURSNull() As Boolean
            Return Me.IsNull(Me.tableEXTRAWORK.EXTRAHOURSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRAHOURSNull()
            Me(Me.tableEXTRAWORK.EXTRAHOURSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableEXTRAWORK.USERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERNAMENull()
            Me(Me.tableEXTRAWORK.USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWERNAMENull() As Boolean
            Return Me.IsNull(Me.tableEXTRAWORK.REVIEWERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWERNAMENull()
            Me(Me.tableEXTRAWORK.REVIEWERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWDATENull() As Boolean
            Return Me.IsNull(Me.tableEXTRAWORK.REVIEWDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWDATENull()
            Me(Me.tableEXTRAWORK.REVIEWDATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GENERALBALANCERow
        Inherits Global.System.Data.DataRow
        
        Private tableGENERALBALANCE As GENERALBALANCEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGENERALBALANCE = CType(Me.Table,GENERALBALANCEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB1() As Integer
            Get
                Return CType(Me(Me.tableGENERALBALANCE.MOHASEB1Column),Integer)
            End Get
            Set
                Me(Me.tableGENERALBALANCE.MOHASEB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGENERALBALANCE.MOHASEB2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB2' in table 'GENERALBALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERALBALANCE.MOHASEB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGENERALBALANCE.MOHASEB3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB3' in table 'GENERALBALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERALBALANCE.MOHASEB3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGENERALBALANCE.MOHASEB4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB4' in table 'GENERALBALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERALBALANCE.MOHASEB4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGENERALBALANCE.MOHASEB5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB5' in table 'GENERALBALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERALBALANCE.MOHASEB5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGENERALBALANCE.MOHASEB6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB6' in table 'GENERALBALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERALBALANCE.MOHASEB6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGENERALBALANCE.MOHASEB7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB7' in table 'GENERALBALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERALBALANCE.MOHASEB7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGENERALBALANCE.MOHASEB8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB8' in table 'GENERALBALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERALBALANCE.MOHASEB8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGENERALBALANCE.MOHASEB9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB9' in table 'GENERALBALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERALBALANCE.MOHASEB9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGENERALBALANCE.MOHASEB10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB10' in table 'GENERALBALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERALBALANCE.MOHASEB10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGENERALBALANCE.MOHASEB11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB11' in table 'GENERALBALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERALBALANCE.MOHASEB11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGENERALBALANCE.MOHASEB12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB12' in table 'GENERALBALANCE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGENERALBALANCE.MOHASEB12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB2Null() As Boolean
            Return Me.IsNull(Me.tableGENERALBALANCE.MOHASEB2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB2Null()
            Me(Me.tableGENERALBALANCE.MOHASEB2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB3Null() As Boolean
            Return Me.IsNull(Me.tableGENERALBALANCE.MOHASEB3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB3Null()
            Me(Me.tableGENERALBALANCE.MOHASEB3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB4Null() As Boolean
            Return Me.IsNull(Me.tableGENERALBALANCE.MOHASEB4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB4Null()
            Me(Me.tableGENERALBALANCE.MOHASEB4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB5Null() As Boolean
            Return Me.IsNull(Me.tableGENERALBALANCE.MOHASEB5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB5Null()
            Me(Me.tableGENERALBALANCE.MOHASEB5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB6Null() As Boolean
            Return Me.IsNull(Me.tableGENERALBALANCE.MOHASEB6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB6Null()
            Me(Me.tableGENERALBALANCE.MOHASEB6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB7Null() As Boolean
            Return Me.IsNull(Me.tableGENERALBALANCE.MOHASEB7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB7Null()
            Me(Me.tableGENERALBALANCE.MOHASEB7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB8Null() As Boolean
            Return Me.IsNull(Me.tableGENERALBALANCE.MOHASEB8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB8Null()
            Me(Me.tableGENERALBALANCE.MOHASEB8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB9Null() As Boolean
            Return Me.IsNull(Me.tableGENERALBALANCE.MOHASEB9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB9Null()
            Me(Me.tableGENERALBALANCE.MOHASEB9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB10Null() As Boolean
            Return Me.IsNull(Me.tableGENERALBALANCE.MOHASEB10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB10Null()
            Me(Me.tableGENERALBALANCE.MOHASEB10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB11Null() As Boolean
            Return Me.IsNull(Me.tableGENERALBALANCE.MOHASEB11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB11Null()
            Me(Me.tableGENERALBALANCE.MOHASEB11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEB12Null() As Boolean
            Return Me.IsNull(Me.tableGENERALBALANCE.MOHASEB12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEB12Null()
            Me(Me.tableGENERALBALANCE.MOHASEB12Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class INCOMEMENURow
        Inherits Global.System.Data.DataRow
        
        Private tableINCOMEMENU As INCOMEMENUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINCOMEMENU = CType(Me.Table,INCOMEMENUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB1() As Integer
            Get
                Return CType(Me(Me.tableINCOMEMENU.MOHASEB1Column),Integer)
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB2' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB3' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB4' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEB5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableINCOMEMENU.MOHASEB5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEB5' in table 'INCOMEMENU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCOMEMENU.MOHASEB5Column) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
