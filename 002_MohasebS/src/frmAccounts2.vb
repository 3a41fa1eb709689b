' Edits accounting entries stored as MOVES header rows and their MOVESDATA lines. Both tables are
' filled into one DataSet and joined by relation REL1 on MOV2, so the grid bound through BS shows
' only the current header's lines. Headers are written with direct parameterized INSERT and UPDATE
' commands built from the text boxes, while lines go back through SqlDataAdapter2.Update from the
' DataSet rows. After a write the Load handler runs again to refill everything, so callers save
' BS.Position first and restore it afterward. RecordCount is the common refresh step after any
' move, and writeFailed tells callers whether a header write raised an error.
Option Explicit On
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Public Class frmAccounts2
    ''' <summary>
    ''' Declared WithEvents so position changes reach bmp_PositionChanged; with DataMember MOVES its
    ''' Position indexes header rows in MOV1 order.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' Report instance used for printing; PRINTBUTTON_Click replaces it with a fresh one on each
    ''' print.
    ''' </summary>
    Private rpt As New rptAccounts2
    ''' <summary>
    ''' Holds the MOVES and MOVESDATA tables and relation REL1. It is refilled by the Load handler
    ''' after every write, and DISPLAYRECORD and RecordCount read it by index.
    ''' </summary>
    Dim ds1 As New DataSet
    ''' <summary>
    ''' Set from Err.Number just after the header INSERT or UPDATE runs, because On Error Resume
    ''' Next hides the exception. Save, edit, review and the entry-number handler stop before
    ''' reloading when it is True.
    ''' </summary>
    Private writeFailed As Boolean
    ''' <summary>
    ''' Runs at form start and is called again after each write to refill ds1 from the database,
    ''' then reapplies bindings, button states and the record display.
    ''' </summary>
    Private Sub frmAccounts2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        ' Constraints stay off during both fills because REL1 and its foreign key are only added
        ' once both tables are loaded.
        ds1.EnforceConstraints = False
        'تكوين اوامر
        Dim sSQL1, sSQL2 As String
        SqlConnection1.Open()
        ' Ordering by MOV1 makes BS position 0 the lowest entry serial, and DISPLAYRECORD relies
        ' on this row order matching BS order.
        sSQL1 = "SELECT * FROM MOVES ORDER BY MOV1 "
        sSQL2 = "SELECT * FROM MOVESDATA ORDER BY MOVD2 "
        'ربط رائد البيانات
        SqlDataAdapter1 = New SqlDataAdapter(sSQL1, SqlConnection1)
        SqlDataAdapter2 = New SqlDataAdapter(sSQL2, SqlConnection1)
        'تفريغ البيانات
        ds1.Clear()
        'تعبئة من رائد البيانات الى مجموعة البيانات
        SqlDataAdapter1.Fill(ds1, "MOVES")
        SqlDataAdapter2.Fill(ds1, "MOVESDATA")
        ' The final True creates constraints: MOV2 must be unique in MOVES, and each MOVESDATA
        ' line must point at an existing MOV2.
        ds1.Relations.Add("REL1", ds1.Tables("MOVES").Columns("MOV2"), ds1.Tables("MOVESDATA").Columns("MOV2"), True)
        ds1.EnforceConstraints = True
        FILLCOMBOBOXITEMS("ACCOUNTSTREE", "ACC3", MOVD3)
        BS.DataSource = ds1
        BS.DataMember = "MOVES"
        DataGridView1.DataSource = BS
        ' Binding the grid to BS through REL1 makes it list only the lines whose MOV2 matches the
        ' current header, and it follows BS when the position changes.
        DataGridView1.DataMember = "REL1"
        SqlDataAdapter1.Dispose()
        SqlDataAdapter2.Dispose()
        SqlConnection1.Close()
        SHOWBUTTON()
        RecordCount()
        FILLCOMBOBOX("MOVES", "MOV2", ComboBox3)
    End Sub

    ''' <summary>
    ''' Totals the current entry's lines in the database, keyed by the MOV2 value in TEXT2, and puts
    ''' debit into TEXT7 and credit into TEXT8. It reads stored rows only, so lines still unsaved in
    ''' the grid are not counted.
    ''' </summary>
    Private Sub SumAmount()
        On Error Resume Next
        ' داله لجمع مفردات التقرير
        Dim sSQL3 As String
        sSQL3 = "SELECT Sum(MOVD5) AS SUMDEBIT,Sum(MOVD6) AS SUMCREDIT FROM MOVESDATA " _
                    & "WHERE MOV2 = @MOV2" _
                    & " GROUP BY MOV2"
        Dim oConn1 As New SqlConnection(constring)
        Dim ds2 As New DataSet
        Dim daOrders As New SqlDataAdapter(sSQL3, oConn1)
        daOrders.SelectCommand.Parameters.AddWithValue("@MOV2", TEXT2.Text)
        ds2.Clear()
        daOrders.Fill(ds2)
        ' GROUP BY MOV2 returns no row when the entry has no stored lines, so both totals fall
        ' back to 0. Lines with debits 100 and 50 and a credit of 150 give TEXT7 150 and TEXT8
        ' 150.
        If ds2.Tables(0).Rows.Count > 0 Then
            TEXT7.Text = ds2.Tables(0).Rows(0).Item(0)
            TEXT8.Text = ds2.Tables(0).Rows(0).Item(1)
        Else
            TEXT7.Text = "0"
            TEXT8.Text = "0"
        End If
        daOrders.Dispose()
        oConn1.Close()
    End Sub

    ''' <summary>
    ''' Refreshes the position label and navigation buttons, then DISPLAYRECORD fills the boxes and
    ''' SumAmount recomputes totals. That order matters because SumAmount reads the MOV2 that
    ''' DISPLAYRECORD puts into TEXT2.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim MOVEPREVIOUS As Boolean = False
        Dim MOVENEXT As Boolean = False
        Dim MAXRECNO As Integer = BS.Count
        Dim LASTRECNO As Integer = BS.Position + 1
        ' Shows the one-based position; position 2 of 5 rows gives 3 من 5.
        RECORDSLABEL.Text = LASTRECNO.ToString() & " " & "من" & " " & MAXRECNO.ToString()
        If BS.Position > 0 Then
            MOVEPREVIOUS = True
        End If
        ' At position 4 of 5 rows this is false, so Next and Last are disabled on the last record.
        If BS.Position < (ds1.Tables("MOVES").Rows.Count - 1) Then
            MOVENEXT = True
        End If
        FIRSTBUTTON.Enabled = MOVEPREVIOUS
        PREVIOUSBUTTON.Enabled = MOVEPREVIOUS
        NEXTBUTTON.Enabled = MOVENEXT
        LASTBUTTON.Enabled = MOVENEXT
        DISPLAYRECORD()
        SumAmount()
    End Sub

    ' حفظ قيد اليومية
    Private Sub SaveMOVES()
        ' Inserts a new header from the form fields. MOV5 is the current USERNAME, and MOV6 and
        ' MOV7 start empty until the review button fills them through UPDATEMOVES.
        On Error Resume Next
        Dim sSQL1 As String = "INSERT INTO MOVES " _
                                      & "(MOV1, MOV2, MOV3, MOV4, " _
                                      & "MOV5, MOV6, MOV7, MOV8, " _
                                      & "MOV9) VALUES " _
                                      & "    (@MOV1, @MOV2, @MOV3, @MOV4, " _
                                      & "@MOV5, @MOV6, @MOV7, @MOV8, " _
                                      & "@MOV9)"
        Dim cmdInsertMOVES As New SqlCommand
        With cmdInsertMOVES
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@MOV1", SqlDbType.Int).Value = TEXT1.Text.Trim
            .Parameters.Add("@MOV2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@MOV3", SqlDbType.DateTime).Value = DATETIMEPICKER.Text.Trim
            .Parameters.Add("@MOV4", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@MOV5", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@MOV6", SqlDbType.NVarChar).Value = ""
            .Parameters.Add("@MOV7", SqlDbType.NVarChar).Value = ""
            .Parameters.Add("@MOV8", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@MOV9", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .CommandText = sSQL1
        End With
        ' Closing first keeps Open from raising on an already open shared connection.
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        cmdInsertMOVES.ExecuteNonQuery()
        ' Err is read straight after the insert so a failed statement stops the caller; the
        ' message shows the provider's error text.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()
    End Sub

    ' حفظ حركات قيد اليومية
    Private Sub SaveMOVESDATA()
        ' Writes the grid lines back through SqlDataAdapter2. Each parameter names its source
        ' column, so Update reads values from each row, inserting Added rows and deleting Deleted
        ' rows. Rows marked Modified use the UpdateCommand that UPDATEMOVESDATA sets on the same
        ' adapter.
        On Error Resume Next
        Dim sSQL2 As String = "INSERT INTO MOVESDATA" _
                                      & "(MOVD2, MOVD3, MOVD4, MOVD5, " _
                                      & "MOVD6, MOVD7, MOV2) VALUES " _
                                      & "    (@MOVD2, @MOVD3, @MOVD4, @MOVD5, " _
                                      & "@MOVD6, @MOVD7, @MOV2)"
        Dim cmdInsertMOVESDATA As New SqlCommand
        With cmdInsertMOVESDATA
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@MOVD2", SqlDbType.Int, 4, "MOVD2")
            .Parameters.Add("@MOVD3", SqlDbType.NVarChar, 255, "MOVD3")
            .Parameters.Add("@MOVD4", SqlDbType.NVarChar, 255, "MOVD4")
            .Parameters.Add("@MOVD5", SqlDbType.Float, 8, "MOVD5")
            .Parameters.Add("@MOVD6", SqlDbType.Float, 8, "MOVD6")
            .Parameters.Add("@MOVD7", SqlDbType.NVarChar, 255, "MOVD7")
            .Parameters.Add("@MOV2", SqlDbType.Int, 4, "MOV2")
            .CommandText = sSQL2
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        ' Maps the default source table name Table onto MOVESDATA with each column mapped to
        ' itself, so Update resolves the parameters' source columns.
        SqlDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "MOVESDATA", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("MOVD1", "MOVD1"), New System.Data.Common.DataColumnMapping("MOVD2", "MOVD2"), New System.Data.Common.DataColumnMapping("MOVD3", "MOVD3"), New System.Data.Common.DataColumnMapping("MOVD4", "MOVD4"), New System.Data.Common.DataColumnMapping("MOVD5", "MOVD5"), New System.Data.Common.DataColumnMapping("MOVD6", "MOVD6"), New System.Data.Common.DataColumnMapping("MOVD7", "MOVD7"), New System.Data.Common.DataColumnMapping("MOV2", "MOV2")})})
        SqlDataAdapter2.InsertCommand = cmdInsertMOVESDATA
        ' Lines removed from the grid are deleted by MOVD1.
        SqlDataAdapter2.DeleteCommand = New SqlCommand("DELETE FROM MOVESDATA WHERE MOVD1 = @MOVD1", SqlConnection1)
        ' The Original version is used because a deleted row no longer has a current value to read
        ' MOVD1 from.
        SqlDataAdapter2.DeleteCommand.Parameters.Add("@MOVD1", SqlDbType.Int, 4, "MOVD1").SourceVersion = DataRowVersion.Original
        ' Update sends one command per changed row and then accepts the changes, so the same rows
        ' are not sent again on a later call.
        SqlDataAdapter2.Update(ds1, "MOVESDATA")
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Any position change, including those made by the navigation buttons and after reloads,
    ''' refreshes the display through RecordCount.
    ''' </summary>
    Private Sub bmp_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    ''' <summary>
    ''' The save, delete and review buttons take their enabled state from BUTTON1, BUTTON3 and
    ''' BUTTON4.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        DELETEBUTTON.Enabled = BUTTON3
        REVIEWERBUTTON.Enabled = BUTTON4
    End Sub

    ''' <summary>
    ''' When the entry number of a new entry (its serial set and not yet stored) loses focus the
    ''' header is saved and the form reloads, so the position is kept and restored around the reload.
    ''' </summary>
    Private Sub TEXT2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT2.LostFocus
        ' حفظ القيد عند تغيير رقم القيد
        On Error Resume Next
        ' For example, serial 7 with no loaded MOVES row whose MOV1 is 7 goes on to insert. An
        ' empty serial, or one already loaded, leaves the handler without saving.
        If TEXT1.Text.Trim = "" Or ds1.Tables("MOVES").Select("MOV1 = " & Val(TEXT1.Text.Trim)).Length > 0 Then Exit Sub
        Dim rMOVES As Integer
        rMOVES = BS.Position
        SaveMOVES()
        If writeFailed Then Exit Sub
        frmAccounts2_Load(sender, e)
        BS.Position = rMOVES
    End Sub

    ''' <summary>
    ''' Enter is turned into Tab so the user can move through the header fields and date picker in
    ''' tab order with the Enter key.
    ''' </summary>
    Private Sub TEXT2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT1.KeyDown, TEXT2.KeyDown, TEXT6.KeyDown, TEXT5.KeyDown, TEXT4.KeyDown, TEXT3.KeyDown, TEXT8.KeyDown, TEXT7.KeyDown, DATETIMEPICKER.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub

    ' اضافة سجل جديد عند الضغط على زر اضافه
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        ' The highest MOV1 is read before AddNew: with a highest MOV1 of 4 the new serial is 5.
        On Error Resume Next
        ' On an empty table MAX returns DBNull, whose text is empty, so Val gives 0 and the first
        ' serial becomes 1.
        Dim ID As Double = Val(ds1.Tables("MOVES").Compute("MAX(MOV1)", "").ToString)
        ' EndEdit commits any pending edit of the current row before AddNew appends a new one.
        BS.EndEdit()
        BS.AddNew()
        CLEARDATA1(Me)
        If ID = 0 Then
            TEXT1.Text = 1
        Else
            TEXT1.Text = Val(ID) + 1
        End If
        TEXT1.Focus()
        ' A new entry has no lines yet, so both totals start at zero.
        TEXT7.Text = "0"
        TEXT8.Text = "0"
    End Sub

    ''' <summary>
    ''' Save order: CHECK only warns about unequal totals and does not stop the save. SumAmount
    ''' refreshes the totals before UPDATEMOVES writes them to MOV8 and MOV9, and then the lines are
    ''' written and ds1 reloaded.
    ''' </summary>
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        Dim rMOVES As Integer
        rMOVES = BS.Position
        CHECK()
        SumAmount()
        UPDATEMOVES()
        If writeFailed Then Exit Sub
        UPDATEMOVESDATA()
        SaveMOVESDATA()
        RecordCount()
        frmAccounts2_Load(sender, e)
        BS.Position = rMOVES
        ' After the reload the totals are recomputed from the stored lines and written to the
        ' header again, so MOV8 and MOV9 reflect the lines saved in this click.
        SumAmount()
        UPDATEMOVES()
        SaveMOVESDATA()
    End Sub

    ''' <summary>
    ''' Runs without On Error Resume Next. Removes the header matching the serial in TEXT1 and the
    ''' lines matching the MOV2 in TEXT2, then reloads ds1.
    ''' </summary>
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        ' حذف قيد اليومية
        MYDELETERECORD("MOVES", "MOV1", TEXT1, BS, True)
        MYDELETERECORD("MOVESDATA", "MOV2", TEXT2, BS, True)
        frmAccounts2_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Prints through Crystal Reports. RadioButton1 prints the single entry number from ComboBox3
    ''' within the date range, and RadioButton2 prints every entry in the range; with neither
    ''' checked nothing is printed.
    ''' </summary>
    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        ' طباعة قيد اليومية
        On Error Resume Next
        Dim HASB1 As New frmPrint
        rpt = New rptAccounts2
        ' لطباعه قيد يومى واحد
        Dim thisText9 As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim sDate1 As String
        Dim sDate2 As String
        ' Builds the year, month and day followed by zero time parts, the argument list the
        ' Crystal DateTime function in the selection formula takes.
        sDate1 = Format(DateTimePicker1.Value, "yyy, MM, dd, 00, 00, 000")
        sDate2 = Format(DateTimePicker2.Value, "yyy, MM, dd, 00, 00, 00")
        On Error Resume Next
        If RadioButton1.Checked Then
            If Len(ComboBox3.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل رقم القيد  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox3.Focus()
                Exit Sub
            End If
            ' The message appears only when both pickers are unchecked; with one checked, printing
            ' goes ahead using both pickers' values.
            If DateTimePicker1.Checked = False And DateTimePicker2.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            GETSERVERNAMEANDDATABASENAME(rpt, "AQSA", "", "")
            ' Narrows the date-range selection to one entry by appending ComboBox3.Text, unquoted,
            ' after the MOV2 comparison.
            rpt.RecordSelectionFormula = "{NEWTRANSACTION.MOV3} in DateTime (" + sDate1 + ")" + " to DateTime (" + sDate2 + ")" + "AND{NEWTRANSACTION.MOV2} =" + ComboBox3.Text
            ' Text9 in the report's first section carries the printed period in dd - MM - yyyy
            ' form.
            thisText9 = rpt.Section1.ReportObjects("Text9")
            thisText9.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
            HASB1.CrystalReportViewer1.ReportSource = rpt
            HASB1.CrystalReportViewer1.Zoom(95)
            HASB1.CrystalReportViewer1.RefreshReport()
            HASB1.Show()
        Else
            If RadioButton2.Checked Then
                If DateTimePicker1.Checked = False And DateTimePicker2.Checked = False Then
                    MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                    Exit Sub
                End If
                GETSERVERNAMEANDDATABASENAME(rpt, "AQSA", "", "")
                ' Same as the single-entry branch, without the MOV2 condition.
                rpt.RecordSelectionFormula = "{NEWTRANSACTION.MOV3} in DateTime (" + sDate1 + ")" + " to DateTime (" + sDate2 + ")"
                thisText9 = rpt.Section1.ReportObjects("Text9")
                thisText9.Text = "خلال الفترة من" & Format(DateTimePicker1.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
                HASB1.CrystalReportViewer1.ReportSource = rpt
                HASB1.CrystalReportViewer1.Zoom(95)
                HASB1.CrystalReportViewer1.RefreshReport()
                HASB1.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stamps the reviewer as the current USERNAME and today's date in dd-MM-yyyy form into the
    ''' boxes that UPDATEMOVES sends as MOV6 and MOV7, then reloads and returns to the same header.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        Dim rMOVES As Integer
        rMOVES = BS.Position
        TEXT5.Text = USERNAME
        TEXT6.Text = Format(Now.Date, "dd-MM-yyyy")
        UPDATEMOVES()
        If writeFailed Then Exit Sub
        frmAccounts2_Load(sender, e)
        BS.Position = rMOVES
        RecordCount()
    End Sub

    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        ' Setting Position raises PositionChanged, which already calls RecordCount, so the
        ' explicit call refreshes a second time.
        BS.Position = 0
        RecordCount()
    End Sub

    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position - 1
        RecordCount()
    End Sub

    Private Sub NEXTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEXTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position + 1
        RecordCount()
    End Sub

    Private Sub LASTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LASTBUTTON.Click
        On Error Resume Next
        ' Count - 1 is the last header; with 5 rows that is position 4.
        BS.Position = BS.Count - 1
        RecordCount()
    End Sub

    ''' <summary>
    ''' Copies the header at BS.Position into the boxes by indexing ds1's MOVES rows directly, which
    ''' matches BS only while BS has no sort or filter. When a line raises an error, Resume Next
    ''' skips that box.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds1.Tables("MOVES").Rows(BS.Position).Item("MOV1").ToString
            .TEXT2.Text = ds1.Tables("MOVES").Rows(BS.Position).Item("MOV2").ToString
            .DATETIMEPICKER.Text = ds1.Tables("MOVES").Rows(BS.Position).Item("MOV3").ToString
            .TEXT3.Text = ds1.Tables("MOVES").Rows(BS.Position).Item("MOV4").ToString
            .TEXT4.Text = ds1.Tables("MOVES").Rows(BS.Position).Item("MOV5").ToString
            .TEXT5.Text = ds1.Tables("MOVES").Rows(BS.Position).Item("MOV6").ToString
            .TEXT6.Text = ds1.Tables("MOVES").Rows(BS.Position).Item("MOV7").ToString
            .TEXT7.Text = ds1.Tables("MOVES").Rows(BS.Position).Item("MOV8").ToString
            .TEXT8.Text = ds1.Tables("MOVES").Rows(BS.Position).Item("MOV9").ToString
        End With
    End Sub

    ''' <summary>
    ''' Follows the same order as SAVEBUTTON_Click, but the second round after the reload writes
    ''' modified lines through UPDATEMOVESDATA instead of SaveMOVESDATA.
    ''' </summary>
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Dim rMOVES As Integer
        rMOVES = BS.Position
        CHECK()
        SumAmount()
        UPDATEMOVES()
        If writeFailed Then Exit Sub
        UPDATEMOVESDATA()
        SaveMOVESDATA()
        RecordCount()
        frmAccounts2_Load(sender, e)
        BS.Position = rMOVES
        SumAmount()
        UPDATEMOVES()
        UPDATEMOVESDATA()
    End Sub

    ''' <summary>
    ''' Rewrites every header column of the row whose MOV1 equals TEXT1. MOV5 is overwritten with
    ''' the current USERNAME rather than taken from a box.
    ''' </summary>
    Private Sub UPDATEMOVES()
        ' تحديث القيد
        On Error Resume Next
        Dim sSQL1 As String = " UPDATE  MOVES SET " _
                            & " MOV1 = @MOV1, MOV2 = @MOV2, MOV3 = @MOV3, " _
                            & "MOV4 = @MOV4, MOV5 = @MOV5, " _
                            & "MOV6 = @MOV6, MOV7 = @MOV7, MOV8 = @MOV8, MOV9 = @MOV9 " _
                            & "WHERE MOV1 = @MOV1"
        Dim cmdUpdateMOVES As New SqlCommand
        With cmdUpdateMOVES
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@MOV1", SqlDbType.Int).Value = TEXT1.Text.Trim
            .Parameters.Add("@MOV2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@MOV3", SqlDbType.DateTime).Value = DATETIMEPICKER.Text.Trim
            .Parameters.Add("@MOV4", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@MOV5", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@MOV6", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@MOV7", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@MOV8", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@MOV9", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .CommandText = sSQL1
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        ' If no row has that MOV1, zero rows change without an error, so writeFailed stays False.
        cmdUpdateMOVES.ExecuteNonQuery()
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Sends only rows in the ModifiedCurrent state, so added and deleted lines are left for
    ''' SaveMOVESDATA; each row is matched by its MOVD1.
    ''' </summary>
    Private Sub UPDATEMOVESDATA()
        On Error Resume Next
        Dim sSQL2 As String = " UPDATE MOVESDATA SET " _
                               & "MOVD2 = @MOVD2, " _
                               & "MOVD3 = @MOVD3, MOVD4 = @MOVD4, MOVD5 = @MOVD5, MOVD6 = @MOVD6, " _
                               & "MOVD7 = @MOVD7, " _
                               & "MOV2 = @MOV2 " _
                               & "WHERE (MOVD1 = @MOVD1)"
        Dim cmdUpdateMOVESDATA As New SqlCommand
        With cmdUpdateMOVESDATA
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@MOVD1", SqlDbType.Int, 4, "MOVD1")
            .Parameters.Add("@MOVD2", SqlDbType.Int, 4, "MOVD2")
            .Parameters.Add("@MOVD3", SqlDbType.NVarChar, 255, "MOVD3")
            .Parameters.Add("@MOVD4", SqlDbType.NVarChar, 255, "MOVD4")
            .Parameters.Add("@MOVD5", SqlDbType.Float, 8, "MOVD5")
            .Parameters.Add("@MOVD6", SqlDbType.Float, 8, "MOVD6")
            .Parameters.Add("@MOVD7", SqlDbType.NVarChar, 255, "MOVD7")
            .Parameters.Add("@MOV2", SqlDbType.Int, 4, "MOV2")
            .CommandText = sSQL2
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        ' The same identity mapping of Table onto MOVESDATA as in SaveMOVESDATA.
        SqlDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "MOVESDATA", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("MOVD1", "MOVD1"), New System.Data.Common.DataColumnMapping("MOVD2", "MOVD2"), New System.Data.Common.DataColumnMapping("MOVD3", "MOVD3"), New System.Data.Common.DataColumnMapping("MOVD4", "MOVD4"), New System.Data.Common.DataColumnMapping("MOVD5", "MOVD5"), New System.Data.Common.DataColumnMapping("MOVD6", "MOVD6"), New System.Data.Common.DataColumnMapping("MOVD7", "MOVD7"), New System.Data.Common.DataColumnMapping("MOV2", "MOV2")})})
        SqlDataAdapter2.UpdateCommand = cmdUpdateMOVESDATA
        SqlDataAdapter2.Update(ds1.Tables("MOVESDATA").Select("", "", DataViewRowState.ModifiedCurrent))
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' The entry-number box is used only by single-entry printing, so it is enabled with
    ''' RadioButton1 and disabled with RadioButton2.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        On Error Resume Next
        ComboBox3.Enabled = True
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        On Error Resume Next
        ComboBox3.Enabled = False
    End Sub

    ''' <summary>
    ''' Compares the debit total in TEXT7 with the credit total in TEXT8 through Val; 150 against
    ''' 140 shows the warning. It only warns, and callers carry on.
    ''' </summary>
    Private Sub CHECK()
        If Val(TEXT7.Text) <> Val(TEXT8.Text) Then
            MessageBox.Show("اجمالى الطرف المدين لايساوى اجمالى الطرف الدائن", "حفظ سجل", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
        End If
    End Sub

    ''' <summary>
    ''' When an account code is typed in grid column 2, looks it up as ACC3 in ACCOUNTSTREE and
    ''' writes the matching ACC2 into column 3. The query runs on every cell change, but its result
    ''' is used only for column 2.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        On Error Resume Next
        Dim sSQL3 As String = "SELECT DISTINCT ACC2,ACC3 FROM ACCOUNTSTREE " _
                                & "WHERE ACC3 = @ACC3"
        Dim ds3 As New DataSet
        Dim daOrders As New SqlDataAdapter(sSQL3, SqlConnection1)
        ' Appending an empty string turns a null cell value into empty text for the parameter.
        daOrders.SelectCommand.Parameters.AddWithValue("@ACC3", DataGridView1.CurrentRow.Cells(2).Value & "")
        ds3.Clear()
        daOrders.Fill(ds3)
        If DataGridView1.CurrentCell.ColumnIndex = 2 Then
            If ds3.Tables(0).Rows.Count > 0 Then
                DataGridView1.CurrentRow.Cells(3).Value = ds3.Tables(0).Rows(0).Item(0)
            End If
        End If
        daOrders.Dispose()
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' An empty handler keeps the grid from showing its default error dialog when a cell value
    ''' cannot be converted or committed.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        On Error Resume Next
    End Sub

End Class
