' Gives typed, per-column access to rows of three tables in the EgyDataset1 DataSet: a null check
' and null setter for a customer balance column, and full property sets for employee and
' extra-work rows. Each row object keeps a reference to its owning typed table, taken once in its
' constructor, and every property reads or writes the base DataRow indexer through that table's
' column objects. Getters convert the stored Object to the property's type, and for most columns
' they turn the InvalidCastException caused by a DBNull value into a StrongTypingException naming
' the column and table. Callers test a column with its IsXNull function before reading it and
' clear it with its SetXNull method, because the typed setters take a String, Date or Double,
' never DBNull. With Option Strict Off, the CType calls on the indexer's Object result use the
' Visual Basic runtime conversions, and those reject DBNull with InvalidCastException.
Option Strict Off
Option Explicit On

Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CUSTOMERSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True when CUSTOMERNOWBALANCE holds DBNull in the row's current version. It
        ''' reaches the column through tableCUSTOMERS, the row's typed table reference, so no lookup
        ''' by name takes place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMERNOWBALANCENull() As Boolean
            ' DataRow.IsNull reads the current version of the value, so on a row in the Deleted
            ' state it throws instead of returning a result.
            Return Me.IsNull(Me.tableCUSTOMERS.CUSTOMERNOWBALANCEColumn)
        End Function
        
        ''' <summary>
        ''' Marks the balance as missing by storing Convert.DBNull, which is the value
        ''' IsCUSTOMERNOWBALANCENull tests for. If the column does not allow nulls, the DataRow
        ''' indexer rejects the write with NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMERNOWBALANCENull()
            Me(Me.tableCUSTOMERS.CUSTOMERNOWBALANCEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMPLOYEESRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of the owning table, set once in the constructor. Every property and null
        ''' helper below reaches its DataColumn through this field rather than looking the column up
        ''' by name, so this field must be set before any of them is used.
        ''' </summary>
        Private tableEMPLOYEES As EMPLOYEESDataTable
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly can create rows. The DataTable's
        ''' row-creation path supplies the DataRowBuilder. The base constructor must run first
        ''' because Me.Table is available only after it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row to belong to an EMPLOYEESDataTable. With any other table
            ' type, CType throws InvalidCastException here, before any property can be used.
            Me.tableEMPLOYEES = CType(Me.Table,EMPLOYEESDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no Try block, unlike the other employee columns. A DBNull value
        ''' therefore reaches the caller as the plain InvalidCastException from the conversion, not
        ''' as a StrongTypingException. This class offers no IsOFFICERCODENull check for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERCODE() As String
            Get
                Return CType(Me(Me.tableEMPLOYEES.OFFICERCODEColumn),String)
            End Get
            Set
                ' The DataRow indexer checks the value against the column's DataType and raises
                ' the column-changing and column-changed events. Once the edit ends, a row that
                ' was Unchanged becomes Modified.
                Me(Me.tableEMPLOYEES.OFFICERCODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter shows the pattern used by the nullable columns below. For a missing name the
        ''' indexer returns DBNull.Value, CType to String rejects it, and the catch rethrows a
        ''' StrongTypingException that keeps the original as its inner exception. Example: after
        ''' SetOFFICERNAMENull, IsOFFICERNAMENull returns True and reading OFFICERNAME throws with a
        ''' message naming OFFICERNAME and EMPLOYEES.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated. Any other failure from the indexer,
                    ' such as reading a Deleted row, passes through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERNAME' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERNAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same DBNull-to-StrongTypingException pattern as OFFICERNAME. The stored text
        ''' is returned as is, with no validation or formatting.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed as Date, so a DBNull birth date cannot be returned and the getter throws; check
        ''' IsOFFICERBIRTHNull first. The setter only accepts a Date, so clearing the value needs
        ''' SetOFFICERBIRTHNull.
        ''' </summary>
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
        
        ''' <summary>
        ''' Returned exactly as stored in the column, with no parsing or formatting applied by the
        ''' row.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same pattern as the other text columns: a non-null value comes back as a String, and
        ''' DBNull becomes a StrongTypingException naming OFFICERADDRESS.
        ''' </summary>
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
        
        ''' <summary>
        ''' Stored and returned as text, so the row applies no format or length rule to the value.
        ''' </summary>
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
        
        ''' <summary>
        ''' The property reaches its data only through OFFICERCRTIFICATEColumn on the typed table.
        ''' The property, the column member and the name quoted in the error message all have to
        ''' agree if any of them is renamed.
        ''' </summary>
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
        
        ''' <summary>
        ''' Plain text value. Nothing in this row checks it against any other table or list.
        ''' </summary>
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
        
        ''' <summary>
        ''' OFFICERWORKBEGIN and OFFICERWORKFINISH are independent Date columns. Nothing in the row
        ''' checks that the finish comes after the begin, and either one may be DBNull on its own.
        ''' </summary>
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
        
        ''' <summary>
        ''' Reading this throws StrongTypingException while the finish is still DBNull, even when
        ''' OFFICERWORKBEGIN holds a date.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same text-column pattern. An empty string is returned as an empty string; only DBNull
        ''' causes the exception.
        ''' </summary>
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
        
        ''' <summary>
        ''' Returned as stored. DBNull raises StrongTypingException naming OFFICERINSURANCE and
        ''' EMPLOYEES.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same text-column pattern as the properties above, with its own IsOFFICERWARNull and
        ''' SetOFFICERWARNull helpers further down.
        ''' </summary>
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
        
        ''' <summary>
        ''' OFFICERHPREVIOUS through OFFICERHWITHOUTSALARY are all String properties, so any
        ''' arithmetic on them requires the caller to parse the text. A DBNull in any of them throws
        ''' StrongTypingException; the getter never returns an empty string or zero in its place.
        ''' </summary>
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
        
        ''' <summary>
        ''' Returned as text even if it holds digits. For example, a stored value "12" comes back as
        ''' the string "12", not a number.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same text-column pattern. The row does not compute this value from the neighbouring
        ''' columns; it is stored and read like any other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same text-column pattern. Check IsOFFICERHABSENCENull first when the value may be
        ''' missing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same text-column pattern. The value is read and written without conversion.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same text-column pattern as the columns above, with the last null-helper pair of the
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERHWITHOUTSALARY() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.OFFICERHWITHOUTSALARYColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split by a line continuation only. The joined text matches
                    ' the single-literal messages of the other getters.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERHWITHOUTSALARY' in table 'EMPLOYEES' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.OFFICERHWITHOUTSALARYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null helpers come in pairs for each nullable column. IsXNull tests the current value for
        ''' DBNull, and SetXNull writes Convert.DBNull through the same indexer the property setters
        ''' use. Example: SetOFFICERNAMENull, then IsOFFICERNAMENull gives True; assigning
        ''' OFFICERNAME = "A" afterwards makes it False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERNAMENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERNAMENull()
            ' Writing DBNull goes through the ordinary indexer, so it fires the same column-change
            ' events and row-state change as a normal assignment. It fails with
            ' NoNullAllowedException if the column does not allow nulls.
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
        
        ''' <summary>
        ''' For Date columns this check is the only safe way to learn whether a value is present,
        ''' because the OFFICERBIRTH getter throws rather than returning a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERBIRTHNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERBIRTHColumn)
        End Function
        
        ''' <summary>
        ''' This is the only way to store a missing birth date, because the OFFICERBIRTH setter only
        ''' accepts a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERBIRTHNull()
            Me(Me.tableEMPLOYEES.OFFICERBIRTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull. A stored empty string counts as present and returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERSOCIALNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERSOCIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERSOCIALNull()
            Me(Me.tableEMPLOYEES.OFFICERSOCIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading OFFICERADDRESS to avoid the StrongTypingException on a missing
        ''' value.
        ''' </summary>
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
        
        ''' <summary>
        ''' Tests the same column object that the OFFICERCRTIFICATE property reads, so the check and
        ''' the getter always agree on which column is meant.
        ''' </summary>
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
        
        ''' <summary>
        ''' Begin and finish dates are checked and cleared independently. Clearing one leaves the
        ''' other readable.
        ''' </summary>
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
        
        ''' <summary>
        ''' Clearing the finish date does not touch OFFICERWORKBEGIN, so a row can hold a begin date
        ''' with no finish.
        ''' </summary>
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
        
        ''' <summary>
        ''' Returns True only when the stored value is DBNull. Text such as "0" is a present value
        ''' and gives False.
        ''' </summary>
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
        
        ''' <summary>
        ''' Lets callers tell a missing value apart from a stored one before reading
        ''' OFFICERHWITHOUTSALARY, whose getter would otherwise throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFFICERHWITHOUTSALARYNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.OFFICERHWITHOUTSALARYColumn)
        End Function
        
        ''' <summary>
        ''' Last null setter of the class. Like the others, it writes DBNull through the indexer, so
        ''' it respects the column's AllowDBNull setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFFICERHWITHOUTSALARYNull()
            Me(Me.tableEMPLOYEES.OFFICERHWITHOUTSALARYColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EXTRAWORKRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Built the same way as EMPLOYEESRow. The base constructor runs first, then the owning
        ''' table is cast to EXTRAWORKDataTable and kept in tableEXTRAWORK for every property below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row belongs to a table of another type, so a row
            ' of this class only exists inside an EXTRAWORKDataTable.
            Me.tableEXTRAWORK = CType(Me.Table,EXTRAWORKDataTable)
        End Sub
        
        ''' <summary>
        ''' Like OFFICERCODE on employees, CODE has no Try block, so a DBNull value surfaces as the
        ''' raw InvalidCastException and not as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableEXTRAWORK.CODEColumn),String)
            End Get
            Set
                Me(Me.tableEXTRAWORK.CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a column of EXTRAWORK itself. The row stores the name as its own text, and
        ''' nothing in this class looks it up in EMPLOYEES.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableEXTRAWORK.OFFICERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERNAME' in table 'EXTRAWORK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXTRAWORK.OFFICERNAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and returned as a String, not a Date, so any ordering or range check on the month
        ''' is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERMONTH() As String
            Get
                Try 
                    Return CType(Me(Me.tableEXTRAWORK.OFFICERMONTHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERMONTH' in table 'EXTRAWORK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXTRAWORK.OFFICERMONTHColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OFFICERTIMEIN and OFFICERTIMEOUT are independent Date values. The row does not derive
        ''' WORKHOURS or EXTRAHOURS from them; those are separate stored values written through
        ''' their own setters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERTIMEIN() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEXTRAWORK.OFFICERTIMEINColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERTIMEIN' in table 'EXTRAWORK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXTRAWORK.OFFICERTIMEINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this throws StrongTypingException while the value is DBNull, even when
        ''' OFFICERTIMEIN is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICERTIMEOUT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEXTRAWORK.OFFICERTIMEOUTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFICERTIMEOUT' in table 'EXTRAWORK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXTRAWORK.OFFICERTIMEOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as Double. A stored 7.5 comes back as 7.5, while DBNull throws
        ''' StrongTypingException rather than defaulting to zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WORKHOURS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEXTRAWORK.WORKHOURSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORKHOURS' in table 'EXTRAWORK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXTRAWORK.WORKHOURSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same handling as WORKHOURS. The value is whatever was last assigned and is not checked
        ''' against the time-in and time-out columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRAHOURS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEXTRAWORK.EXTRAHOURSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRAHOURS' in table 'EXTRAWORK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXTRAWORK.EXTRAHOURSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text stored with each extra-work row. Readers that may meet DBNull here must
        ''' expect StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableEXTRAWORK.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'EXTRAWORK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEXTRAWORK.USERNAMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
