' Shared helpers for a Windows Forms app that works against a local SQL Server Express database
' named RALLANIA. They hold connection settings, check for and attach that database, fill combo
' boxes, delete a record after the user confirms, point Crystal Reports tables at the server, and
' spell amounts, dates and times in Arabic words. The data helpers share the module-level
' SqlConnection1, while the existence check and the attach each open their own connection to
' tempdb. CALSATRO splits a value into its whole and fractional parts and hands each part to the
' recursive AmountWord, which MydateWord and MytimeWord also use. Most routines run under On Error
' Resume Next, so a failing statement is skipped and the caller sees no exception.
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.DataRow

Module Module1
    Public SqlDataAdapter1 As SqlDataAdapter
    Public SqlDataAdapter2 As SqlDataAdapter
    Public USERNAME As String
    Public PASSWORD As String
    ''' <summary>
    ''' Targets the SQLEXPRESS named instance on this machine with Windows authentication, so no
    ''' user name or password is part of the string.
    ''' </summary>
    Public constring As String = "Data Source=" & My.Computer.Name & "\SQLEXPRESS;Initial Catalog=RALLANIA;Integrated Security=SSPI;persist security info=False;"
    ''' <summary>
    ''' Created with no connection string, so a caller must assign one (constring fits) before
    ''' FILLCOMBOBOX, FILLCOMBOBOXITEMS or MYDELETERECORD use it. MYDELETERECORD opens and closes it
    ''' itself, and the data adapters open and close it around Fill when it is closed.
    ''' </summary>
    Public SqlConnection1 As New SqlConnection
    Public ds As New DataSet
    ''' <summary>
    ''' CreateSubKey opens the subkey if it exists and creates it otherwise. The next field opens
    ''' the same path, so both handles reach the same registry data.
    ''' </summary>
    Public mykey As RegistryKey = Registry.CurrentUser.CreateSubKey("software \ CUSTOMS \ CUSTOMERS")
    Public key As RegistryKey = Registry.CurrentUser.CreateSubKey("software \ CUSTOMS \ CUSTOMERS")
    ''' <summary>
    ''' Relative path of the per-user Run key under HKEY_CURRENT_USER; only the path text is stored
    ''' here, and no key is opened.
    ''' </summary>
    Public Startup As String = "Software\Microsoft\Windows\CurrentVersion\Run"


    ''' <summary>
    ''' Uses the ANSI entry point, so string arguments are marshalled as ANSI. The SW_ constants
    ''' below are meant for its nShowCmd argument.
    ''' </summary>
    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" _
         (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, _
         ByVal lpParameters As String, ByVal lpDirectory As String, _
         ByVal nShowCmd As Integer) As Integer

    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" _
    (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    'Make a call using TAPI
    Public Declare Function tapiRequestMakeCall Lib "tapi32" (ByVal lpszdestaddress As String, ByVal lpszappname As String, ByVal lpszcalledparty As String, ByVal lpszcomment As String) As Integer
    ''' <summary>
    ''' Window show modes passed as nShowCmd: 1 shows the window normally and 3 shows it maximized.
    ''' </summary>
    Public Const SW_SHOWNORMAL As Short = 1
    Public Const SW_SHOWMAXIMIZED As Short = 3

    Public BUTTON1 As Boolean
    Public BUTTON2 As Boolean
    Public BUTTON3 As Boolean
    Public BUTTON4 As Boolean
    Public M1 As Boolean
    Public M2 As Boolean
    Public M3 As Boolean
    Public M4 As Boolean
    Public M5 As Boolean
    Public M6 As Boolean
    Public M7 As Boolean
    Public M8 As Boolean

    ''' <summary>
    ''' Points every table of a Crystal Reports document at the local SQLEXPRESS instance and the
    ''' given database. rpt is late bound, so any object exposing Database.Tables with
    ''' ApplyLogOnInfo works. Because IntegratedSecurity is True, the Windows account is used for
    ''' the logon.
    ''' </summary>
    Public Sub GETSERVERNAMEANDDATABASENAME(ByVal rpt As Object, ByVal DATABASENAME As String, Optional ByVal PASSWORD As String = "", Optional ByVal USER As String = "")
        Dim i As Integer
        Dim myLogon As New CrystalDecisions.Shared.TableLogOnInfo
        myLogon.ConnectionInfo.ServerName = My.Computer.Name & "\SQLEXPRESS"
        myLogon.ConnectionInfo.DatabaseName = DATABASENAME
        myLogon.ConnectionInfo.Password = PASSWORD
        myLogon.ConnectionInfo.UserID = USER
        myLogon.ConnectionInfo.IntegratedSecurity = True
        ' The logon info has to be applied table by table. A table left out keeps whatever server
        ' it was designed against.
        For i = 0 To rpt.Database.Tables.Count - 1
            rpt.Database.Tables(i).ApplyLogOnInfo(myLogon)
        Next
    End Sub

    ''' <summary>
    ''' Returns True only when RALLANIA appears in master.dbo.sysdatabases and the current Windows
    ''' user has access to it. Otherwise it returns False and tells the user that the database is
    ''' being connected. Callers can use a False result to call ATTACHDATABASENAME.
    ''' </summary>
    Public Function GETATTACHDATABASENAME() As Boolean
        Dim SQLDTT3 As SqlDataAdapter
        On Error Resume Next

        Dim DSS As New DataSet
        ' This connects to tempdb rather than RALLANIA so the check still works while RALLANIA is
        ' not attached.
        Dim SQLCNNT3 As New SqlConnection("Data Source=" & My.Computer.Name & "\SQLEXPRESS;Initial Catalog=tempdb;Integrated Security=SSPI;")
        ' has_dbaccess(Name) = 1 filters out a database that exists but that this login cannot
        ' open, so that case also counts as not attached.
        Dim SQLSTRSELCTT3 As String = "Select DISTINCT name from master.dbo.sysdatabases where name Like 'RALLANIA' and has_dbaccess(Name) = 1 "
        SQLDTT3 = New SqlDataAdapter(SQLSTRSELCTT3, SQLCNNT3)
        DSS.Clear()
        SQLDTT3.Fill(DSS)
        ' An empty result table is the "not attached" signal. The function's return value starts
        ' as False, so False is also the result if an earlier statement was skipped.
        If (DSS.Tables(0).Rows.Count = 0) Then
            GETATTACHDATABASENAME = False
            Call MessageBox.Show(" قاعدة البيانات  'RALLANIA'غير متصلة بالسرفر جارى عمل الاتصال" & vbCrLf & vbCrLf & " من فضلك انتظر قليلاَ                             ", My.Computer.Name, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        Else
            GETATTACHDATABASENAME = True
        End If
        SQLDTT3.Dispose()
        SQLCNNT3.Dispose()
    End Function

    ''' <summary>
    ''' Attaches a database from its primary data file and log file through sp_attach_db, then
    ''' reports success or failure in a right-to-left message box. Errors are caught and shown,
    ''' never rethrown, so the caller cannot tell the outcome from the call itself.
    ''' GETATTACHDATABASENAME can be called again afterwards to check the result.
    ''' </summary>
    Public Sub ATTACHDATABASENAME(ByVal MYDBNAME As String, ByVal filepathprimary As String, ByVal filepathlog As String)
        Dim SQLCOMM As SqlCommand = Nothing
        Dim SQLCONNT As SqlConnection = Nothing
        Try
            ' This uses tempdb for the same reason: RALLANIA does not exist on the server until the
            ' attach succeeds.
            SQLCONNT = New SqlConnection("Data Source=" & My.Computer.Name & "\SQLEXPRESS;Initial Catalog=tempdb;Integrated Security=SSPI;")
            SQLCOMM = New SqlCommand
            SQLCOMM.CommandType = CommandType.Text
            SQLCOMM.Connection = SQLCONNT
            If (SQLCONNT.State = ConnectionState.Open) Then SQLCONNT.Close()
            SQLCONNT.Open()
            ' The name and both file paths go in as parameters rather than being joined into the
            ' SQL text, so quotes or spaces in the paths need no escaping.
            SQLCOMM.CommandText = "EXEC sp_attach_db @dbname, @filename1, @filename2"
            SQLCOMM.Parameters.AddWithValue("@dbname", MYDBNAME)
            SQLCOMM.Parameters.AddWithValue("@filename1", filepathprimary)
            SQLCOMM.Parameters.AddWithValue("@filename2", filepathlog)
            SQLCOMM.ExecuteNonQuery()
            SQLCONNT.Dispose()
            Call MessageBox.Show("تم انشاء اتصال  قاعدة البيانات 'RALLANIA' بالسرفر ", "ATTCH DATABASE", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
        Catch ex As Exception
            Call MessageBox.Show("فشل البرنامج فى انشاء اتصال  قاعدة البيانات 'RALLANIA' بالسرفر", "ATTCH DATABASE", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
        Finally
            ' The Finally block disposes the objects on both paths. Disposing a connection twice
            ' on success is harmless.
            If SQLCOMM IsNot Nothing Then SQLCOMM.Dispose()
            If SQLCONNT IsNot Nothing Then SQLCONNT.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Binds the combo box to the distinct values of one column through a BindingSource. Because
    ''' DisplayMember and ValueMember are both FIELD, the shown text and SelectedValue are the same
    ''' column value. COMBO is late bound, and TABLE and FIELD are put into the SQL text as given,
    ''' so they must be valid identifiers.
    ''' </summary>
    Public Sub FILLCOMBOBOX(ByVal TABLE As String, ByVal FIELD As String, ByVal COMBO As Object)
        '=========إضافة أصناف للقائمة كومبوبوكس =========='
        Dim BS As BindingSource
        Dim SQLDTT As SqlDataAdapter
        Dim DS As DataSet
        Dim SQLSTRSELCT As String
        On Error Resume Next
        BS = New BindingSource
        DS = New DataSet
        SQLSTRSELCT = "SELECT DISTINCT " & FIELD & " FROM " & TABLE
        SQLDTT = New SqlDataAdapter(SQLSTRSELCT, SqlConnection1)
        SQLDTT.Fill(DS, "TBL")
        BS.DataSource = DS
        BS.DataMember = "TBL"
        ' Clearing the items before DataSource is set empties any list that was added by hand,
        ' such as one filled by FILLCOMBOBOXITEMS.
        COMBO.Items.Clear()
        COMBO.DataSource = BS
        COMBO.DisplayMember = FIELD
        COMBO.ValueMember = FIELD
        SQLDTT.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the combo box by adding each distinct value of the column as a plain item, with no
    ''' data binding. SelectedItem is then the raw cell value, and the list does not follow later
    ''' changes to the DataSet.
    ''' </summary>
    Public Sub FILLCOMBOBOXITEMS(ByVal TABLE As String, ByVal FIELD As String, ByVal COMBO As Object)
        '=========إضافة أصناف للقائمة كومبوبوكس =========='
        Dim i As Integer
        Dim SQLDTT As SqlDataAdapter
        Dim DS As DataSet
        Dim SQLSTRSELCT As String
        On Error Resume Next
        DS = New DataSet
        SQLSTRSELCT = "SELECT DISTINCT " & FIELD & " FROM " & TABLE
        SQLDTT = New SqlDataAdapter(SQLSTRSELCT, SqlConnection1)
        DS.Clear()
        SQLDTT.Fill(DS, "TBL")
        COMBO.items.clear()
        For i = 0 To DS.Tables("TBL").Rows.Count - 1
            ' item(0) is the only column that the SELECT DISTINCT query returns.
            COMBO.items.add(DS.Tables("TBL").Rows(i).item(0))
        Next
        SQLDTT.Dispose()
    End Sub

    ''' <summary>
    ''' Deletes every row of TABLE whose FIELD equals the trimmed text of TXT, after a Yes/No
    ''' confirmation. BS is only read for its Count, as the "is there a current record" test, and is
    ''' not changed here, so the caller has to reload its data to see the deletion. FIELDtextornumer
    ''' is not read.
    ''' </summary>
    Public Sub MYDELETERECORD(ByVal TABLE As String, ByVal FIELD As String, ByVal TXT As Object, ByVal BS As BindingSource, Optional ByVal FIELDtextornumer As Boolean = True)
        Dim SQLSTR As String
        Dim SQLCOMM As SqlCommand
        Dim Istrue As Integer
        On Error Resume Next
        SQLSTR = "" : Istrue = 0
        SQLSTR = "DELETE FROM " & TABLE & " WHERE " & FIELD & "=@VALUE"
        ' With nothing in the binding source, no SQL runs and only a warning is shown.
        If BS.Count > 0 Then
            Istrue = MessageBox.Show("سبنم حذف السجل الحالى", "حذف سجل " & TABLE, MessageBoxButtons.YesNo, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            ' MessageBox.Show returns a DialogResult. The comparison with MsgBoxResult.Yes works
            ' because both enumerations give Yes the same value.
            If Istrue = MsgBoxResult.Yes Then
                SQLCOMM = New SqlCommand
                SQLCOMM.CommandType = CommandType.Text
                SQLCOMM.Connection = SqlConnection1
                ' Closes and reopens the shared connection so the command always starts on a
                ' freshly opened connection, whatever state an earlier caller left it in.
                If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
                SqlConnection1.Open()
                SQLCOMM.CommandText = SQLSTR
                ' The key value is passed as a parameter, so its text is never parsed as SQL. Only
                ' the table and column names are joined into the statement.
                SQLCOMM.Parameters.AddWithValue("@VALUE", TXT.Text.Trim)
                ' Under On Error Resume Next, Err can still hold an earlier error. Clearing it
                ' here means the check below reports only a failure of ExecuteNonQuery.
                Err.Clear()
                SQLCOMM.ExecuteNonQuery()
                If Err.Number <> 0 Then MessageBox.Show(Err.Description, "حذف سجل", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
                SqlConnection1.Close()
            Else
                MessageBox.Show("تم ايقاف عملية الحذف", "حذف سجل", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
                Exit Sub
            End If
        Else
            MessageBox.Show(" لايوجد سجل حالى لاتمام عملية الحذف", "حذف سجل", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
        End If
    End Sub

    ''' <summary>
    ''' Spells an amount in Arabic words for one of three keys. "EGYPT" gives pounds and piastres,
    ''' "USA" gives dollars and cents, and "WEIGHT" gives tons and kilograms with three decimal
    ''' places. For example, 125.50 with "EGYPT" gives AMOUNT3 = 125 and AMOUNT4 = 50. Since 50 &gt;
    ''' 9, the result is words(125) + pounds + " و " + words(50) + the singular piastre word + the
    ''' closing "only" phrase. A value of 0 returns an empty string.
    ''' </summary>
    Public Function CALSATRO(ByVal CALSATRO1 As Decimal, ByVal CALSATRO2 As String) As String
        Dim AMOUNT As Decimal : Dim xSTRING As String = ""
        Dim AMOUNT2 As String = ""
        Dim A As String = ""
        Dim KILO As String = ""
        Dim X1 As String = ""
        Dim BB As String = ""
        Dim GG As String = ""
        Dim E As String = ""
        Dim C As String = "" : Dim D As String = "" : Dim FF As String = "" : Dim xSTRING1 As String = ""
        On Error Resume Next
        Dim AMOUNT3, AMOUNT4, AMOUNT5, AMOUNT6 As Decimal
        ' Only these keys are handled. Any other value of CALSATRO2 returns an empty string.
        Select Case CALSATRO2
            Case "EGYPT" '  Egypt
                AMOUNT2 = " جنيها " : GG = " قرشا " : X1 = " قروش " : BB = " جنيهات "
                ' AMOUNT3 is the whole part of the rounded absolute value. AMOUNT4 comes from the
                ' last two digits of the fixed twelve-plus-two-digit text, so 7.05 gives
                ' "000000000007.05" and AMOUNT4 = 5.
                AMOUNT3 = Int(Math.Abs(Math.Round(CALSATRO1, 2, MidpointRounding.AwayFromZero))) : AMOUNT4 = Val(Strings.Right(Format$(CALSATRO1, "000000000000.00"), 2))
                xSTRING = AmountWord(AMOUNT3) : A = AmountWord(AMOUNT4)

                ' The fractional part picks the unit form: 3 to 9 takes the plural word, and 0 to
                ' 2 and 10 and above take the singular one. The order of the checks matters,
                ' because AMOUNT4 = 0 also meets the <= 2 test, and the two zero checks further
                ' down must run last to override it.
                If xSTRING <> "" And AMOUNT4 <= 2 Then : A = xSTRING & AMOUNT2 & " و " & A & GG & "فقط لاغير " : End If
                If xSTRING <> "" And (AMOUNT4 >= 3 And AMOUNT4 <= 9) Then : A = xSTRING & AMOUNT2 & " و " & A & X1 & "فقط لاغير " : End If
                If xSTRING <> "" And AMOUNT4 > 9 Then : A = xSTRING & AMOUNT2 & " و " & A & GG & "فقط لاغير " : End If

                If xSTRING = "" And AMOUNT4 <= 2 Then : A = A & GG & "فقط لاغير " : End If
                If xSTRING = "" And (AMOUNT4 >= 3 And AMOUNT4 <= 9) Then : A = A & X1 & "فقط لاغير " : End If
                If xSTRING = "" And AMOUNT4 > 9 Then : A = A & GG & "فقط لاغير " : End If

                ' A zero whole part and a zero fraction clear the result. A nonzero whole part
                ' with no fraction drops the " و " part and the fractional words.
                If xSTRING = "" And AMOUNT4 = 0 Then : A = "" : End If
                If xSTRING <> "" And AMOUNT4 = 0 Then : A = xSTRING & AMOUNT2 & "فقط لاغير " : End If
            ' Follows the same rules as the EGYPT branch, with dollar and cent words and a space
            ' added before the plural cent word.
            Case "USA" ' USA
                E = " دولار " : FF = " سنتاً " : C = "سنتات"
                AMOUNT3 = Int(Math.Abs(Math.Round(CALSATRO1, 2, MidpointRounding.AwayFromZero))) : AMOUNT4 = Val(Strings.Right(Format$(CALSATRO1, "000000000000.00"), 2))
                xSTRING = AmountWord(AMOUNT3) : A = AmountWord(AMOUNT4)

                If xSTRING <> "" And AMOUNT4 <= 2 Then : A = xSTRING & E & " و " & A & FF & "فقط لاغير " : End If
                If xSTRING <> "" And (AMOUNT4 >= 3 And AMOUNT4 <= 9) Then : A = xSTRING & E & " و " & A & " " & C & " فقط لاغير " : End If
                If xSTRING <> "" And AMOUNT4 > 9 Then : A = xSTRING & E & " و " & A & FF & "فقط لاغير " : End If

                If xSTRING = "" And AMOUNT4 <= 2 Then : A = A & FF & "فقط لاغير " : End If
                If xSTRING = "" And (AMOUNT4 >= 3 And AMOUNT4 <= 9) Then : A = A & " " & C & " فقط لاغير " : End If
                If xSTRING = "" And AMOUNT4 > 9 Then : A = A & FF & "فقط لاغير " : End If

                If xSTRING = "" And AMOUNT4 = 0 Then : A = "" : End If

                If xSTRING <> "" And AMOUNT4 = 0 Then : A = xSTRING & E & "فقط لاغير " : End If
            Case "WEIGHT"
                xSTRING1 = " طن " : KILO = " كيلو جرام " : D = "كيلو جرامات"
                ' Weight keeps three decimals, so 2.345 gives AMOUNT3 = 2 and AMOUNT4 = 345. The
                ' thousandths are spelled as a count of kilograms beside the tons.
                AMOUNT3 = Int(Math.Abs(Math.Round(CALSATRO1, 3, MidpointRounding.AwayFromZero))) : AMOUNT4 = Val(Strings.Right(Format$(CALSATRO1, "000000000000.000"), 3))
                xSTRING = AmountWord(AMOUNT3) : A = AmountWord(AMOUNT4)

                If xSTRING <> "" And AMOUNT4 <= 2 Then : A = xSTRING & xSTRING1 & " و " & A & KILO & "فقط لاغير " : End If
                If xSTRING <> "" And (AMOUNT4 >= 3 And AMOUNT4 <= 9) Then : A = xSTRING & xSTRING1 & " و " & A & D & "فقط لاغير " : End If
                If xSTRING <> "" And AMOUNT4 > 9 Then : A = xSTRING & xSTRING1 & " و " & A & KILO & "فقط لاغير " : End If

                If xSTRING = "" And AMOUNT4 <= 2 Then : A = A & KILO & "فقط لاغير " : End If
                If xSTRING = "" And (AMOUNT4 >= 3 And AMOUNT4 <= 9) Then : A = A & D & "فقط لاغير " : End If
                If xSTRING = "" And AMOUNT4 > 9 Then : A = A & KILO & "فقط لاغير " : End If

                If xSTRING = "" And AMOUNT4 = 0 Then : A = "" : End If
                If xSTRING <> "" And AMOUNT4 = 0 Then : A = xSTRING & xSTRING1 & "فقط لاغير " : End If
        End Select
        CALSATRO = A
    End Function
 
    ''' <summary>
    ''' Builds Arabic words for the whole part of AMOUNT by padding it to twelve digits and slicing
    ''' fixed positions. Position 12 is the units, 11 the tens, 10 the hundreds, 7–9 the thousands
    ''' group, 4–6 the millions group and 1–3 the billions group. Each group of three recurses on a
    ''' value below 1000, so the recursion ends, and the slicing assumes the whole part fits in
    ''' twelve digits. Zero returns an empty string, which callers use as the "nothing to say" test.
    ''' For example, 125 gives خمسة (units) and عشرون (tens), joined as "خمسة وعشرون", then prefixed
    ''' with مائة to give "مائة وخمسة وعشرون".
    ''' </summary>
    Private Function AmountWord(ByVal AMOUNT As Decimal) As String
        Dim HUNDREDS As Decimal : Dim QUOTIENT As Decimal : Dim REMAINDER As Decimal : Dim MILLIONS As Decimal : Dim BILLIONS As Decimal : Dim WHOLE As Decimal : Dim WHOLE2 As Decimal : Dim UNIT As String = ""
        Dim TENS As String = ""
        Dim HUNDRED As String = ""
        Dim THOUSAND As String = "" : Dim MILLION As String = "" : Dim BILLION As String = ""
        Dim AMOUNT2 As String = "" : On Error Resume Next : WHOLE = Int(AMOUNT) : AMOUNT2 = Format$(WHOLE, "000000000000")
        Select Case Val(Mid$(AMOUNT2, 12, 1))
            Case 1 : UNIT = "واحد"
            Case 2 : UNIT = "اثنان"
            Case 3 : UNIT = "ثلاثة"
            Case 4 : UNIT = "اربعة"
            Case 5 : UNIT = "خمسة"
            Case 6 : UNIT = "ستة"
            Case 7 : UNIT = "سبعة"
            Case 8 : UNIT = "ثمانية"
            Case 9 : UNIT = "تسعة"
        End Select
        REMAINDER = Val(Mid$(AMOUNT2, 11, 1))
        Select Case REMAINDER
            Case 1 : TENS = "عشر"
            Case 2 : TENS = "عشرون"
            Case 3 : TENS = "ثلاثون"
            Case 4 : TENS = "اربعون"
            Case 5 : TENS = "خمسون"
            Case 6 : TENS = "ستون"
            Case 7 : TENS = "سبعون"
            Case 8 : TENS = "ثمانون"
            Case 9 : TENS = "تسعون"
        End Select
        ' Units are placed before the tens only from twenty upward. The teen cases are handled
        ' separately below.
        If UNIT <> "" And REMAINDER > 1 Then : TENS = UNIT & " و" & TENS : End If
        If TENS = "" Then : TENS = UNIT : End If
        ' The teens depend on the units digit. 10 becomes "عشرة", 11 and 12 get fixed words, and
        ' 13–19 put the unit word before "عشر", so 13 gives "ثلاثة عشر".
        If Val(Mid$(AMOUNT2, 12, 1)) = 0 And Val(Mid$(AMOUNT2, 11, 1)) = 1 Then : TENS = TENS & "ة" : End If
        If Val(Mid$(AMOUNT2, 12, 1)) = 1 And Val(Mid$(AMOUNT2, 11, 1)) = 1 Then : TENS = "احدى عشر" : End If
        If Val(Mid$(AMOUNT2, 12, 1)) = 2 And Val(Mid$(AMOUNT2, 11, 1)) = 1 Then : TENS = "اثنى عشر" : End If
        If Val(Mid$(AMOUNT2, 12, 1)) > 2 And Val(Mid$(AMOUNT2, 11, 1)) = 1 Then : TENS = UNIT & " " & TENS : End If
        HUNDREDS = Val(Mid$(AMOUNT2, 10, 1))
        Select Case HUNDREDS
            Case 1 : HUNDRED = "مائة"
            Case 2 : HUNDRED = "مئتان"
            Case Is > 2
                ' Hundreds from 3 to 9 reuse the unit word with its last letter dropped, plus
                ' "مائة". For example, 3 gives ثلاثة, which becomes "ثلاث" and then "ثلاثمائة".
                ' AmountWord is called twice here with the same digit.
                HUNDRED = Left(AmountWord(HUNDREDS), Len(AmountWord(HUNDREDS)) - 1) & "مائة"
        End Select
        If HUNDRED <> "" And TENS <> "" Then : HUNDRED = HUNDRED & " و" & TENS : End If
        If HUNDRED = "" Then : HUNDRED = TENS : End If
        ' The three-digit thousands group takes a count-dependent form: 1 and 2 have dual words,
        ' 3–10 use the plural آلاف, and larger groups use the singular after the recursive words.
        ' For example, 2500 gives "الفان وخمسمائة".
        QUOTIENT = Val(Mid$(AMOUNT2, 7, 3))
        Select Case QUOTIENT
            Case 1 : THOUSAND = "الف"
            Case 2 : THOUSAND = "الفان"
            Case 3 To 10 : THOUSAND = AmountWord(QUOTIENT) & " آلاف"
            Case Is > 10 : THOUSAND = AmountWord(QUOTIENT) & " الف"
        End Select
        If THOUSAND <> "" And HUNDRED <> "" Then : THOUSAND = THOUSAND & " و" & HUNDRED : End If
        If THOUSAND = "" Then : THOUSAND = HUNDRED : End If
        ' The millions group follows the same 1, 2, 3–10 and above-10 pattern as the thousands,
        ' using the million words.
        MILLIONS = Val(Mid$(AMOUNT2, 4, 3))
        Select Case MILLIONS
            Case 1 : MILLION = "مليون"
            Case 2 : MILLION = "مليونان"
            Case 3 To 10 : MILLION = AmountWord(MILLIONS) & " ملايين"
            Case Is > 10 : MILLION = AmountWord(MILLIONS) & " مليون"
        End Select
        If MILLION <> "" And THOUSAND <> "" Then : MILLION = MILLION & " و" & THOUSAND : End If
        If MILLION = "" Then : MILLION = THOUSAND : End If
        ' The billions group has no separate plural for 3–10. Any value above 2 is followed by the
        ' singular word.
        BILLIONS = Val(Mid$(AMOUNT2, 1, 3))
        Select Case BILLIONS
            Case 1 : BILLION = "مليار"
            Case 2 : BILLION = "ملياران"
            Case Is > 2
                BILLION = AmountWord(BILLIONS) & " مليار"
        End Select
        If BILLION <> "" And MILLION <> "" Then : BILLION = BILLION & " و" & MILLION : End If
        If BILLION = "" Then : BILLION = MILLION : End If
        AmountWord = BILLION
    End Function

    ''' <summary>
    ''' Writes a date as the culture's weekday name, an ordinal day word, the month name and the
    ''' year spelled by AmountWord. Day and month come from fixed tables of 31 and 12 entries, so
    ''' every valid Date has a match.
    ''' </summary>
    Public Function MydateWord(ByVal MYDATE As Date) As String
        Dim Mydateday As Decimal : Dim Mydatemonth As Decimal : Dim Mydateyear As Decimal : Dim mydayname As String = "" : Dim mymonthname As String = "" : Dim mydatetext As String = ""
        ' mydatetext is assigned but not used in building the result.
        On Error Resume Next : mydatetext = Format$(MYDATE, "dd-mm-yyyy") : Mydateday = DateAndTime.Day(MYDATE) : Mydatemonth = DateAndTime.Month(MYDATE) : Mydateyear = DateAndTime.Year(MYDATE)
        Select Case Mydateday
            Case 1 : mydayname = "الاول"
            Case 2 : mydayname = "الثانى"
            Case 3 : mydayname = "الثالث"
            Case 4 : mydayname = "الرابع"
            Case 5 : mydayname = "الخامس"
            Case 6 : mydayname = "السادس"
            Case 7 : mydayname = "السابع"
            Case 8 : mydayname = "الثامن"
            Case 9 : mydayname = "التاسع"
            Case 10 : mydayname = "العاشر"
            Case 11 : mydayname = "الحادى عشر"
            Case 12 : mydayname = "الثانى عشر"
            Case 13 : mydayname = "الثالث عشر"
            Case 14 : mydayname = "الرابع عشر"
            Case 15 : mydayname = "الخامس عشر"
            Case 16 : mydayname = "السادس عشر"
            Case 17 : mydayname = "السابع عشر"
            Case 18 : mydayname = "الثامن عشر"
            Case 19 : mydayname = "التاسع عشر"
            Case 20 : mydayname = "العشرون"
            Case 21 : mydayname = "الواحد والعشرون"
            Case 22 : mydayname = " الثانى والعشرون"
            Case 23 : mydayname = "الثالث والعشرون"
            Case 24 : mydayname = " الرابع والعشرون"
            Case 25 : mydayname = " الخامس والعشرون"
            Case 26 : mydayname = "السادس والعشرون"
            Case 27 : mydayname = "السابع والعشرون"
            Case 28 : mydayname = "الثامن والعشرون"
            Case 29 : mydayname = "التاسع والعشرون"
            Case 30 : mydayname = "الثلاثون"
            Case 31 : mydayname = "الواحد والثلاثون"
        End Select
        Select Case Mydatemonth
            Case 1 : mymonthname = "يناير"
            Case 2 : mymonthname = "فبراير"
            Case 3 : mymonthname = "مارس"
            Case 4 : mymonthname = "ابريل"
            Case 5 : mymonthname = "مايو"
            Case 6 : mymonthname = "يونية"
            Case 7 : mymonthname = "يوليو"
            Case 8 : mymonthname = "اغسطس"
            Case 9 : mymonthname = "سبتمبر"
            Case 10 : mymonthname = "اكتوبر"
            Case 11 : mymonthname = "نوفمبر"
            Case 12 : mymonthname = "ديسمبر"
        End Select
        ' Format "dddd" gives the full weekday name in the current culture, so only that part of
        ' the text depends on regional settings.
        MydateWord = Format$(MYDATE, "dddd") & " الموافق " & mydayname & " من  شهر " & mymonthname & " سنة " & AmountWord(Mydateyear) & " ميلادية "
    End Function

    ''' <summary>
    ''' Writes a clock time in Arabic words as the hour ordinal, then minutes and seconds with their
    ''' count forms, then a morning or evening word. The time is read in twelve-hour form, so the
    ''' hour is spelled from 1 to 12.
    ''' </summary>
    Public Function MytimeWord(ByVal MYTIME As Date) As String
        Dim mytimehour As Decimal : Dim mytimeminute As Decimal : Dim mytimesecond As Decimal : Dim mytimeshift As String = "" : Dim mytimehourword As String = "" : Dim mytimeminuteword As String = "" : Dim mytimesecondword As String = "" : Dim mytimeshiftword As String = "" : Dim mytimewordare As String = "" : Dim mytimevalue As Date
        ' The hour, minute and second are taken from formatted text, and each string converts
        ' implicitly to a Decimal. The "tt" designator is kept as text for the morning/evening
        ' choice below.
        On Error Resume Next : mytimevalue = CDate(Format$(MYTIME, "hh:mm:ss tt")) : mytimesecond = Format$(mytimevalue, "ss") : mytimeminute = Format$(mytimevalue, "mm") : mytimehour = Format$(mytimevalue, "hh") : mytimeshift = Format$(mytimevalue, "tt")
        ' Both the Arabic and the English AM/PM designators are matched, so the result does not
        ' depend on which culture produced the "tt" text.
        Select Case mytimeshift
            Case "ص" : mytimeshiftword = "صباحاَ"
            Case "م" : mytimeshiftword = "مساءً"
            Case "AM" : mytimeshiftword = "صباحاَ"
            Case "PM" : mytimeshiftword = "مساءً"
        End Select
        ' The Arabic count form follows the number: 1 and 2 get their own words, 3–10 use the
        ' plural, and 11 and above use the singular after the spelled number. The minute forms
        ' below follow the same pattern.
        Select Case mytimesecond
            Case 0 : mytimesecondword = ""
            Case 1 : mytimesecondword = " ثانية واحدة "
            Case 2 : mytimesecondword = " ثانيتان"
            Case 3 To 10 : mytimesecondword = AmountWord(mytimesecond) & " ثوان"
            Case Is > 10 : mytimesecondword = AmountWord(mytimesecond) & " ثانية"
        End Select
        Select Case mytimeminute
            Case 0 : mytimeminuteword = ""
            Case 1 : mytimeminuteword = " دقيقة واحدة "
            Case 2 : mytimeminuteword = " دقيقتان "
            Case 3 To 10 : mytimeminuteword = AmountWord(mytimeminute) & " دقائق "
            Case Is > 10 : mytimeminuteword = AmountWord(mytimeminute) & " دقيقة "
        End Select
        ' This builds only the minutes-and-seconds phrase, which is used when there is no hour
        ' word. When the hour word is set, the four checks further down replace it.
        If mytimeminuteword <> "" And mytimesecondword <> "" Then : mytimewordare = mytimeminuteword & " و" & mytimesecondword : End If
        If mytimeminuteword = "" Then : mytimewordare = mytimesecondword : End If
        Select Case mytimehour
            Case 0 : mytimehourword = ""
            Case 1 : mytimehourword = "الواحدة"
            Case 2 : mytimehourword = "الثانية"
            Case 3 : mytimehourword = "الثالثة"
            Case 4 : mytimehourword = "الرابعة"
            Case 5 : mytimehourword = "الخامسة"
            Case 6 : mytimehourword = "السادسة"
            Case 7 : mytimehourword = "السابعة"
            Case 8 : mytimehourword = "الثامنة"
            Case 9 : mytimehourword = "التاسعة"
            Case 10 : mytimehourword = "العاشرة"
            Case 11 : mytimehourword = "الحادية عشر"
            Case 12 : mytimehourword = "الثانية عشر"
        End Select
        ' Exactly one of these four checks matches when the hour word is set, based on which of
        ' the minute and second words are present. For example, 3:05:00 PM gives the third-hour
        ' ordinal, then " و" and "خمسة دقائق ", followed by the evening word.
        If mytimehourword <> "" And mytimeminuteword <> "" And mytimesecondword <> "" Then : mytimewordare = mytimehourword & " و" & mytimeminuteword & " و" & mytimesecondword : End If
        If mytimehourword <> "" And mytimeminuteword <> "" And mytimesecondword = "" Then : mytimewordare = mytimehourword & " و" & mytimeminuteword : End If
        If mytimehourword <> "" And mytimeminuteword = "" And mytimesecondword <> "" Then : mytimewordare = mytimehourword & " و" & mytimesecondword : End If
        If mytimehourword <> "" And mytimeminuteword = "" And mytimesecondword = "" Then : mytimewordare = mytimehourword : End If
        MytimeWord = " الساعة " & mytimewordare & " " & mytimeshiftword
    End Function

    ''' <summary>
    ''' Empties the text of each TextBox and ComboBox placed directly on the form, then unchecks the
    ''' check boxes in gbx when one is given. Controls nested inside panels or group boxes are not
    ''' in frm.Controls, so their text is left unchanged.
    ''' </summary>
    Public Sub CLEARDATA(ByVal frm As System.Windows.Forms.Form, ByVal gbx As System.Windows.Forms.GroupBox)
        Dim Myctrlfrm As Control
        Dim Myctrlsex As CheckBox
        On Error Resume Next
        For Each Myctrlfrm In frm.Controls
            If TypeOf (Myctrlfrm) Is TextBox Or TypeOf (Myctrlfrm) Is ComboBox Then Myctrlfrm.Text = ""
            ' Passing Nothing for gbx skips the check-box step and clears the text only.
            If gbx Is Nothing Then Continue For
            For Each Myctrlsex In gbx.Controls
                If TypeOf (Myctrlsex) Is CheckBox Then Myctrlsex.Checked = False
            Next
        Next
    End Sub

    ''' <summary>
    ''' Does the same text clearing as CLEARDATA for the form's direct TextBox and ComboBox
    ''' children, without any group box step.
    ''' </summary>
    Public Sub CLEARDATA1(ByVal frm As System.Windows.Forms.Form)
        Dim Myctrlfrm As Control
        On Error Resume Next
        For Each Myctrlfrm In frm.Controls
            If TypeOf (Myctrlfrm) Is TextBox Or TypeOf (Myctrlfrm) Is ComboBox Then Myctrlfrm.Text = ""
        Next
    End Sub


End Module
