' Holds typed row classes for the ASSETS, BANKS and CASHIER tables of the EgyDataset1 DataSet,
' where each column becomes a property that reads and writes the underlying DataRow cell through
' that row's typed table reference. Each row finds its DataColumn objects through that table
' reference, and BANKSRow and CASHIERRow set it once in their Friend constructors from the
' DataRowBuilder. The getters for nullable columns turn the cast failure caused by DBNull into a
' StrongTypingException, while the CODE properties read without that wrapping. Each nullable
' column also has an IsXNull check and a SetXNull writer that stores DBNull. Callers therefore
' test IsXNull before reading a property and use SetXNull, not the property setter, to clear a
' value.
Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ASSETSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Indexes the row by the DataColumn object held on the typed table, so no lookup by column
        ''' name happens on each access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOSSPERCENT() As Double
            Get
                ' The Try is needed because a DBNull cell cannot be unboxed to Double, and without
                ' it callers would get a bare InvalidCastException that does not name the column.
                Try 
                    Return CType(Me(Me.tableASSETS.LOSSPERCENTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The original cast exception is kept as the inner exception. For example,
                    ' after SetLOSSPERCENTNull(), reading LOSSPERCENT lands here, and
                    ' IsLOSSPERCENTNull() returns True.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOSSPERCENT' in table 'ASSETS' is DBNull.", e)
                End Try
            End Get
            Set
                ' Double is a value type, so assigning Nothing stores 0.0, not DBNull. Only
                ' SetLOSSPERCENTNull clears the cell. The write goes through the DataRow indexer,
                ' so the row's column-change events and the column's type checks apply.
                Me(Me.tableASSETS.LOSSPERCENTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored on its own like any other column: this class computes NETAMOUNT from no other
        ''' field, so it changes only when something assigns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NETAMOUNT() As Double
            Get
                ' Same unboxing rule as LOSSPERCENT: a DBNull cell fails the cast to Double and is
                ' rethrown as StrongTypingException.
                Try 
                    Return CType(Me(Me.tableASSETS.NETAMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETAMOUNT' in table 'ASSETS' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 0 leaves IsNETAMOUNTNull False. Zero and null are distinct states in
                ' this row.
                Me(Me.tableASSETS.NETAMOUNTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Even for a String column, the Visual Basic CType of DBNull throws, so a null cell never
        ''' comes back as Nothing or an empty string. It raises StrongTypingException instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Try 
                    ' The cast turns the boxed cell value into a String. An empty string stored in
                    ' the cell is returned as is and is not treated as null.
                    Return CType(Me(Me.tableASSETS.NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTES' in table 'ASSETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSETS.NOTESColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read-through-indexer pattern as NOTES. Check IsUSERNAMENull before reading a row
        ''' that may not have this value set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSETS.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'ASSETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSETS.USERNAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same DBNull rule as the other String columns of ASSETS: read only after
        ''' IsREVIEWERNAMENull returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSETS.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'ASSETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSETS.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although the name speaks of a date, the column is typed String here, so the getter and
        ''' setter do no date parsing or format checking. Text is stored and returned exactly as
        ''' given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSETS.REVIEWDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWDATE' in table 'ASSETS' is DBNull.", e)
                End Try
            End Get
            Set
                ' Whatever text is assigned is stored as is. For example, assigning an arbitrary
                ' string succeeds as long as the column accepts it, because no conversion to Date
                ' happens in this class.
                Me(Me.tableASSETS.REVIEWDATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses DataRow.IsNull with the column object, so it returns True only when the cell holds
        ''' DBNull, not when it holds an empty string or zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSETNAMENull() As Boolean
            Return Me.IsNull(Me.tableASSETS.ASSETNAMEColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, the same object as DBNull.Value. The column's AllowDBNull setting
        ''' decides whether the framework accepts it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSETNAMENull()
            Me(Me.tableASSETS.ASSETNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with SetASSETTYPENull. Together they are the only way, from this class, to test
        ''' for and produce a null ASSETTYPE cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSETTYPENull() As Boolean
            Return Me.IsNull(Me.tableASSETS.ASSETTYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSETTYPENull()
            Me(Me.tableASSETS.ASSETTYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True for a DBNull cell. A caller needing a real value must check this before
        ''' converting the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASSETDATENull() As Boolean
            Return Me.IsNull(Me.tableASSETS.ASSETDATEColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull directly, which a typed setter for a value-typed column could not do,
        ''' since Nothing would become that type's default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASSETDATENull()
            Me(Me.tableASSETS.ASSETDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when AMOUNT holds DBNull. A stored 0 gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableASSETS.AMOUNTColumn)
        End Function
        
        ''' <summary>
        ''' Clears AMOUNT to DBNull through the indexer, so column-change events fire just as they
        ''' do for an ordinary assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAMOUNTNull()
            Me(Me.tableASSETS.AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checking this first is how callers avoid the StrongTypingException thrown by the
        ''' LOSSPERCENT getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOSSPERCENTNull() As Boolean
            Return Me.IsNull(Me.tableASSETS.LOSSPERCENTColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsLOSSPERCENTNull returns True, and reading LOSSPERCENT throws until a
        ''' new Double is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOSSPERCENTNull()
            Me(Me.tableASSETS.LOSSPERCENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the NETAMOUNT getter. It returns True exactly in the case where that getter
        ''' would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNETAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableASSETS.NETAMOUNTColumn)
        End Function
        
        ''' <summary>
        ''' This is the only way to put NETAMOUNT back to null, since assigning Nothing to the
        ''' Double property stores 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNETAMOUNTNull()
            Me(Me.tableASSETS.NETAMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers tell a missing note (True) from an empty-string note (False).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTESNull() As Boolean
            Return Me.IsNull(Me.tableASSETS.NOTESColumn)
        End Function
        
        ''' <summary>
        ''' Sets NOTES to DBNull. A later NOTES read throws rather than returning an empty value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTESNull()
            Me(Me.tableASSETS.NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the USERNAME getter, which throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableASSETS.USERNAMEColumn)
        End Function
        
        ''' <summary>
        ''' Replaces any stored user name with DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERNAMENull()
            Me(Me.tableASSETS.USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when no reviewer name is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWERNAMENull() As Boolean
            Return Me.IsNull(Me.tableASSETS.REVIEWERNAMEColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in REVIEWERNAME through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWERNAMENull()
            Me(Me.tableASSETS.REVIEWERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the String-typed REVIEWDATE getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWDATENull() As Boolean
            Return Me.IsNull(Me.tableASSETS.REVIEWDATEColumn)
        End Function
        
        ''' <summary>
        ''' Clears REVIEWDATE to DBNull. Because the column is String, this is distinct from storing
        ''' an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWDATENull()
            Me(Me.tableASSETS.REVIEWDATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BANKSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the owning table cast to BANKSDataTable, so every property can reach its typed
        ''' column objects without casting Me.Table on each access.
        ''' </summary>
        Private tableBANKS As BANKSDataTable
        
        ''' <summary>
        ''' Friend and taking a DataRowBuilder, so BANKS rows are made by the DataTable row-creation
        ''' path, not with New from outside the assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor must run first so that Me.Table is set. If the row belongs to a
            ' table that is not a BANKSDataTable, this cast throws and no row is created.
            Me.tableBANKS = CType(Me.Table,BANKSDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other BANKS properties, this getter has no Try. A cell that fails the String
        ''' cast surfaces as a plain InvalidCastException, and there is no IsCODENull or SetCODENull
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableBANKS.CODEColumn),String)
            End Get
            Set
                Me(Me.tableBANKS.CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the cell as Date. A DBNull cell cannot be cast and is rethrown as
        ''' StrongTypingException, so check IsOPERATIONDATENull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPERATIONDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.OPERATIONDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPERATIONDATE' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                ' Date is a value type, so assigning Nothing stores Date.MinValue, not DBNull. Use
                ' SetOPERATIONDATENull to clear it.
                Me(Me.tableBANKS.OPERATIONDATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column with the usual rule: a DBNull cell throws rather than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPERATIONTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.OPERATIONTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPERATIONTYPE' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANKS.OPERATIONTYPEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PAYMENT is typed String, so any amount-like text is kept as text and no numeric
        ''' conversion happens in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.PAYMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANKS.PAYMENTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as String, so leading zeros or separators in an account number survive unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNTNUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.ACCOUNTNUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNTNUMBER' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANKS.ACCOUNTNUMBERColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String handling as ACCOUNTNUMBER: stored and returned as given, and a DBNull cell
        ''' throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHEQUENUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.CHEQUENUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHEQUENUMBER' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANKS.CHEQUENUMBERColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second Date column of BANKS, held apart from OPERATIONDATE. Nothing here compares or
        ''' orders the two dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLLECTDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.COLLECTDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLECTDATE' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                ' As with OPERATIONDATE, assigning Nothing writes Date.MinValue. Only
                ' SetCOLLECTDATENull yields a null cell.
                Me(Me.tableBANKS.COLLECTDATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read through the cached tableBANKS reference, like every other BANKS property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.BANKNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKNAME' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANKS.BANKNAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four Double columns BANKSPREVIOUSBALANCE, DEBIT, CREDIT and NOWBALANCE are each
        ''' stored on their own. Assigning 1000, 200 and 50 to the first three leaves NOWBALANCE at
        ''' whatever was last written, because this class computes nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKSPREVIOUSBALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.BANKSPREVIOUSBALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKSPREVIOUSBALANCE' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANKS.BANKSPREVIOUSBALANCEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull here fails the unboxing to Double and becomes StrongTypingException. A stored 0
        ''' reads back as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEBIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.DEBITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBIT' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANKS.DEBITColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unboxing and null rule as DEBIT. Assigning CREDIT does not touch DEBIT or either
        ''' balance column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREDIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.CREDITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANKS.CREDITColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored value only. Any balance arithmetic must happen in the caller before
        ''' assigning it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOWBALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.NOWBALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOWBALANCE' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores 0.0, which IsNOWBALANCENull reports as not null.
                Me(Me.tableBANKS.NOWBALANCEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String note for a BANKS row. It throws on DBNull rather than returning an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTES' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANKS.NOTESColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard with IsUSERNAMENull before reading, since rows may carry no user name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANKS.USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANKS.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed String like the ASSETS column of the same name, so it stores free text with no
        ''' date validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBANKS.REVIEWDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWDATE' in table 'BANKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANKS.REVIEWDATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for OPERATIONDATE. It returns True exactly when that getter would throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPERATIONDATENull() As Boolean
            Return Me.IsNull(Me.tableBANKS.OPERATIONDATEColumn)
        End Function
        
        ''' <summary>
        ''' The only way to null a Date column from this row, since the Date setter can't receive
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPERATIONDATENull()
            Me(Me.tableBANKS.OPERATIONDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPERATIONTYPENull() As Boolean
            Return Me.IsNull(Me.tableBANKS.OPERATIONTYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPERATIONTYPENull()
            Me(Me.tableBANKS.OPERATIONTYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when PAYMENT holds DBNull. An empty string gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAYMENTNull() As Boolean
            Return Me.IsNull(Me.tableBANKS.PAYMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAYMENTNull()
            Me(Me.tableBANKS.PAYMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ACCOUNTNUMBER before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNTNUMBERNull() As Boolean
            Return Me.IsNull(Me.tableBANKS.ACCOUNTNUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNTNUMBERNull()
            Me(Me.tableBANKS.ACCOUNTNUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for CHEQUENUMBER. Rows without a cheque number should be tested here first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHEQUENUMBERNull() As Boolean
            Return Me.IsNull(Me.tableBANKS.CHEQUENUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHEQUENUMBERNull()
            Me(Me.tableBANKS.CHEQUENUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for COLLECTDATE, the second Date column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLLECTDATENull() As Boolean
            Return Me.IsNull(Me.tableBANKS.COLLECTDATEColumn)
        End Function
        
        ''' <summary>
        ''' Leaves COLLECTDATE as DBNull, so reading the Date property throws until a date is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLLECTDATENull()
            Me(Me.tableBANKS.COLLECTDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANKNAMENull() As Boolean
            Return Me.IsNull(Me.tableBANKS.BANKNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANKNAMENull()
            Me(Me.tableBANKS.BANKNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull. A previous balance of 0 gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANKSPREVIOUSBALANCENull() As Boolean
            Return Me.IsNull(Me.tableBANKS.BANKSPREVIOUSBALANCEColumn)
        End Function
        
        ''' <summary>
        ''' Clears the previous balance. The other balance columns keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANKSPREVIOUSBALANCENull()
            Me(Me.tableBANKS.BANKSPREVIOUSBALANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes an unset DEBIT from a DEBIT of 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEBITNull() As Boolean
            Return Me.IsNull(Me.tableBANKS.DEBITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEBITNull()
            Me(Me.tableBANKS.DEBITColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes an unset CREDIT from a CREDIT of 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREDITNull() As Boolean
            Return Me.IsNull(Me.tableBANKS.CREDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREDITNull()
            Me(Me.tableBANKS.CREDITColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for NOWBALANCE before it is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOWBALANCENull() As Boolean
            Return Me.IsNull(Me.tableBANKS.NOWBALANCEColumn)
        End Function
        
        ''' <summary>
        ''' Sets NOWBALANCE to DBNull. No other column changes as a result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOWBALANCENull()
            Me(Me.tableBANKS.NOWBALANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the BANKS NOTES getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTESNull() As Boolean
            Return Me.IsNull(Me.tableBANKS.NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTESNull()
            Me(Me.tableBANKS.NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableBANKS.USERNAMEColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in USERNAME through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERNAMENull()
            Me(Me.tableBANKS.USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWERNAMENull() As Boolean
            Return Me.IsNull(Me.tableBANKS.REVIEWERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWERNAMENull()
            Me(Me.tableBANKS.REVIEWERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the String-typed REVIEWDATE of BANKS.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWDATENull() As Boolean
            Return Me.IsNull(Me.tableBANKS.REVIEWDATEColumn)
        End Function
        
        ''' <summary>
        ''' Clears REVIEWDATE. This differs from assigning an empty string, which IsREVIEWDATENull
        ''' reports as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWDATENull()
            Me(Me.tableBANKS.REVIEWDATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CASHIERRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Like BANKSRow, rows come only from the table's DataRowBuilder path, and the owning table
        ''' is cached for column access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Runs after the base constructor has attached the row to its table. A table that is
            ' not a CASHIERDataTable makes this cast throw.
            Me.tableCASHIER = CType(Me.Table,CASHIERDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try here, so a failed String cast reaches the caller as InvalidCastException, not
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableCASHIER.CODEColumn),String)
            End Get
            Set
                Me(Me.tableCASHIER.CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull cell is rethrown as StrongTypingException. Assigning Nothing stores
        ''' Date.MinValue, not DBNull.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same String rule as the BANKS column: a DBNull cell throws rather than returning
        ''' Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed String, so the value is kept as text with no numeric parsing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Stored as String exactly as given, and a DBNull cell raises StrongTypingException.
        ''' </summary>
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
        
        ''' <summary>
        ''' A Date column. Read it only after the cell holds a date, since DBNull makes the cast
        ''' fail. Assigning Nothing stores Date.MinValue.
        ''' </summary>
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
        
    End Class
    
End Class
