' Lets the user browse, add, edit, delete and print rows of the ASSETS table. The Load handler
' fills the shared data set ds with every row ordered by ASS1 and exposes it through BS to the
' list box. Every position change goes through RecordCount, which updates the counter label and
' navigation buttons and then calls DISPLAYRECORD to copy the current row into the text boxes.
' Save, edit and delete write straight to the database with SQL commands, then rerun the Load
' handler to refill ds before restoring a position. Print builds a Crystal Reports selection
' formula from the two date pickers and, optionally, the asset name.
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class frmAssets
    ''' <summary>
    ''' Declared WithEvents so that BS_PositionChanged runs whenever the current row moves.
    ''' </summary>
    Dim WithEvents BS As New BindingSource
    Private rpt As New rptAssets
    ''' <summary>
    ''' i, j and k hold a BS position or count across a reload, for the reviewer, save and edit
    ''' handlers respectively.
    ''' </summary>
    Private i As Integer
    Private j As Integer
    Private k As Integer
    Private Sub frmAssets_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors are skipped here and the next line runs, so a failed open or fill leaves ds empty
        ' instead of stopping the form.
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        ' Constraints are off while the table is filled and switched back on at the end of the
        ' fill step.
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim sql As String = "SELECT * FROM ASSETS ORDER BY ASS1"
        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(sql, SqlConnection1)
        ' Clearing first means that a reload called from save, edit or delete does not add the
        ' rows a second time.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "ASSETS")
        BS.DataSource = ds
        BS.DataMember = "ASSETS"
        ds.EnforceConstraints = True
        LISTBOX.DataSource = BS
        LISTBOX.DisplayMember = "ASS2"
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        Call SHOWBUTTON()
        ' Shows the first row and sets the navigation buttons to match the freshly loaded data.
        Me.RecordCount()
        Call FILLCOMBOBOX("ASSETS", "ASS2", ComboBox2)

    End Sub
    Private Sub TEXT3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TEXT3.TextChanged, TEXT4.TextChanged
        On Error Resume Next
        ' TEXT5 is TEXT3 reduced by the percentage in TEXT4, to two decimals. For example, 1000
        ' and 15 give 1000 × 85 / 100 = 850.00. Val turns non-numeric text into 0.
        TEXT5.Text = Format((Val(TEXT3.Text) * ((100 - Val(TEXT4.Text)) / 100)), "Fixed")
    End Sub
    Private Sub RecordCount()
        On Error Resume Next
        Dim FirStatus As Boolean = False
        Dim LastStatus As Boolean = False
        Dim MaxNoOfRecord As Integer = BS.Count
        Dim CurrentPosition As Integer = BS.Position + 1
        ' The label shows a 1-based position "n من m". On an empty table, Position is -1, so it
        ' reads "0 من 0".
        RECORDSLABEL.Text = CurrentPosition.ToString & " من " & MaxNoOfRecord.ToString
        If BS.Position > 0 Then FirStatus = True
        ' Next and Last are enabled only when a row exists after the current one. This check
        ' counts rows in the table, not in BS, so it relies on BS showing every table row.
        If BS.Position < (ds.Tables("ASSETS").Rows.Count - 1) Then LastStatus = True
        FIRSTBUTTON.Enabled = FirStatus
        PREVIOUSBUTTON.Enabled = FirStatus
        NEXTBUTTON.Enabled = LastStatus
        LASTBUTTON.Enabled = LastStatus
        Call DISPLAYRECORD()
    End Sub
    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        Call Me.RecordCount()
    End Sub
    Private Sub SHOWBUTTON()
        On Error Resume Next
        ' Each button's enabled state comes from the BUTTON1 to BUTTON4 values, which are read
        ' every time the form loads.
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
        REVIEWERBUTTON.Enabled = BUTTON4
    End Sub
    Private Sub TEXT2_KeyDown(ByVal sender As System.Object, _
                              ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown, TEXT3.KeyDown, TEXT2.KeyDown, TEXT4.KeyDown, TEXT5.KeyDown, TEXT6.KeyDown, DATETIMEPICKER.KeyDown
        ' Enter acts like Tab, moving focus to the next input so the form can be filled in from
        ' the keyboard.
        Select Case e.KeyCode
            Case Keys.Enter
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        ' The fields are cleared first, and then MAXRECORD puts the proposed new key into TEXT1.
        Call CLEARDATA()
        Call MAXRECORD()
        TEXT2.Focus()
    End Sub
    Private Sub CLEARDATA()
        On Error Resume Next
        Dim CTRL As Control
        For Each CTRL In Me.Controls
            ' Me.Controls holds only the form's direct children, so a text box or combo box placed
            ' inside a container is not cleared.
            If TypeOf (CTRL) Is TextBox Or _
               TypeOf (CTRL) Is ComboBox Then CTRL.Text = ""
        Next
    End Sub
    Private Sub MAXRECORD()
        On Error Resume Next
        Dim sql As String = "SELECT MAX(ASS1) FROM ASSETS"
        Dim sqlcmd As New SqlClient.SqlCommand
        Dim MAX As Integer
        With sqlcmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' The connection is closed if it is already open, so the Open call that follows does
            ' not fail on an open connection.
            If SqlConnection1.State = ConnectionState.Open Then
                SqlConnection1.Close()
            End If
            SqlConnection1.Open()
            .CommandText = sql
            ' If the table is empty, MAX returns DBNull and the conversion fails; the error is
            ' skipped, MAX stays 0 and TEXT1 becomes 1. A maximum of 41 gives 42.
            MAX = .ExecuteScalar
        End With
        TEXT1.Text = Val(MAX) + 1
        SqlConnection1.Close()
    End Sub
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        ' TEXT1 supplies the ASS1 key of the row to remove. The form then reloads so that the list
        ' and counter drop the row.
        Call MYDELETERECORD("ASSETS", "ASS1", TEXT1, BS, True)
        Call frmAssets_Load(sender, e)
    End Sub
    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        Dim frm As New frmPrint
        rpt = New rptAssets
        Dim textobject As CrystalDecisions.CrystalReports.Engine.TextObject
        ' These strings become the arguments of the Crystal DateTime(year, month, day, hour,
        ' minute, second) function, with the time parts fixed at zero.
        Dim DATE1 As String = Format(DateTimePicker3.Value, "yyy, MM, dd, 00, 00, 000")
        Dim DATE2 As String = Format(DateTimePicker2.Value, "yyy, MM, dd, 00, 00, 00")
        On Error Resume Next
        ' RadioButton1 filters by asset name and date range, and RadioButton2 filters by date
        ' range alone.
        If RadioButton1.Checked = True Then
            If Len(ComboBox2.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل اسم الاصل  الذى تبحث عنه", _
                                "بحث وطباعه", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Information, _
                                MessageBoxDefaultButton.Button1, _
                               MessageBoxOptions.RtlReading)
                ComboBox2.Focus()
                Exit Sub
            ElseIf DateTimePicker3.Checked = False And DateTimePicker2.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", _
                                "بحث وطباعه", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Information, _
                                MessageBoxDefaultButton.Button1, _
                               MessageBoxOptions.RtlReading)
                Exit Sub
            Else
                Call GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
                ' The formula keeps rows whose ASS4 lies between the two dates and whose ASS2
                ' matches the combo box text. Single quotes are doubled so the name stays inside
                ' the quoted literal, and Like needs an exact match unless the user types * or ?.
                rpt.RecordSelectionFormula = "{ASSETS.ASS4} in DateTime (" & DATE1 & ") " & _
                                            "to DateTime (" & DATE2 & ")AND" & _
                                              "{ASSETS.ASS2} Like'" & ComboBox2.Text.Replace("'", "''") & "'"
                ' The report's Text1 object receives the period caption, with both dates shown as
                ' day - month - year.
                textobject = rpt.Section1.ReportObjects("Text1")
                textobject.Text = "خلال الفترة من" & Format(DateTimePicker3.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
                frm.CrystalReportViewer1.ReportSource = rpt
                frm.CrystalReportViewer1.Zoom(90)
                frm.CrystalReportViewer1.RefreshReport()
                frm.Show()
            End If
        ElseIf RadioButton2.Checked = True Then
            If DateTimePicker3.Checked = False And DateTimePicker2.Checked = False Then
                MessageBox.Show("من فضلك ادخل التاريخ  فى خانة من - الى", _
                                "بحث وطباعه", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Information, _
                                MessageBoxDefaultButton.Button1, _
                               MessageBoxOptions.RtlReading)
                Exit Sub
            Else
                Call GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
                ' This is the same date-range formula as the name search, without the ASS2
                ' condition.
                rpt.RecordSelectionFormula = "{ASSETS.ASS4} in DateTime (" & DATE1 & ") " & _
                                           "to DateTime (" & DATE2 & ")"
                textobject = rpt.Section1.ReportObjects("Text1")
                textobject.Text = "خلال الفترة من" & Format(DateTimePicker3.Value, "dd - MM - yyyy") & " الى " & Format(DateTimePicker2.Value, "dd - MM - yyyy")
                frm.CrystalReportViewer1.ReportSource = rpt
                frm.CrystalReportViewer1.Zoom(90)
                frm.CrystalReportViewer1.RefreshReport()
                frm.Show()
            End If
        End If
    End Sub
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        ' The position is saved because the edit reloads the data set. The update writes TEXT8
        ' and TEXT9 into the reviewer fields, so they are set to USERNAME and today first.
        i = BS.Position
        TEXT8.Text = USERNAME
        TEXT9.Text = Format(Now.Date, "dd-MM-yyyy")
        ' The edit handler runs UPDATERECORD, which writes TEXT8 and TEXT9 into ASS10 and ASS11,
        ' and then reloads the data.
        Call EDITBUTTON_Click(sender, e)
        ' The reload can move the current row, so the saved position is restored and the display
        ' is refreshed.
        BS.Position = i
        Call RecordCount()
    End Sub
    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        BS.Position = 0
        Call RecordCount()
    End Sub
    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        ' RecordCount disables Previous at position 0 and Next at the last row, so these steps
        ' normally stay within range.
        BS.Position = (BS.Position - 1)
        Call RecordCount()
    End Sub
    Private Sub NEXTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEXTBUTTON.Click
        On Error Resume Next
        BS.Position = (BS.Position + 1)
        Call RecordCount()
    End Sub
    Private Sub LASTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LASTBUTTON.Click
        On Error Resume Next
        BS.Position = (BS.Count - 1)
        Call RecordCount()
    End Sub
    Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
        On Error Resume Next
        ' The text boxes are not bound. Once the bound edit is cancelled, RecordCount refills them
        ' from ds and discards any typed values.
        BS.CancelEdit()
        Call RecordCount()
    End Sub
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        ' The row count before the insert is kept, because the reload resets BS and the position
        ' is set from this count afterwards.
        j = BS.Count
        Call SAVERECORD()
        Call frmAssets_Load(sender, e)
        BS.Position = (j + 1)
        Call RecordCount()
    End Sub
    Private Sub SAVERECORD()
        On Error Resume Next
        ' A new row records the current user in ASS9 and leaves both reviewer fields, ASS10 and
        ' ASS11, as empty strings.
        Dim SQL8 As String = "INSERT INTO ASSETS(ASS1, ASS2, " & _
                             "ASS3, ASS4, ASS5, ASS6, ASS7, ASS8, ASS9, ASS10, ASS11) " & _
                                "VALUES     (@ASS1, @ASS2, @ASS3, @ASS4" & _
                                ", @ASS5, @ASS6, @ASS7, @ASS8, @ASS9, @ASS10, @ASS11)"
        Dim sqlcmd8 As New SqlClient.SqlCommand
        With sqlcmd8
            .CommandType = CommandType.Text
            .Connection = Module1.SqlConnection1
            .Parameters.Add("@ASS1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@ASS2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@ASS3", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            ' The DateTime and Float parameters receive text. The values are converted when the
            ' command runs, so unparseable text makes ExecuteNonQuery fail.
            .Parameters.Add("@ASS4", SqlDbType.DateTime).Value = DATETIMEPICKER.Text.Trim
            .Parameters.Add("@ASS5", SqlDbType.Float).Value = TEXT3.Text.Trim
            .Parameters.Add("@ASS6", SqlDbType.Float).Value = TEXT4.Text.Trim
            .Parameters.Add("@ASS7", SqlDbType.Float).Value = TEXT5.Text.Trim
            .Parameters.Add("@ASS8", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@ASS9", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@ASS10", SqlDbType.NVarChar).Value = ""
            .Parameters.Add("@ASS11", SqlDbType.NVarChar).Value = ""

            .CommandText = SQL8
        End With
        If Module1.SqlConnection1.State = ConnectionState.Open Then
            Module1.SqlConnection1.Close()
        End If
        Module1.SqlConnection1.Open()
        ' Err is cleared just before the command runs, so the number checked after it reflects
        ' only the insert. A failure is reported in a message box instead of being thrown.
        Err.Clear()
        sqlcmd8.ExecuteNonQuery()
        If Err.Number <> 0 Then
            MessageBox.Show(Err.Description, "حفظ", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
        SqlConnection1.Close()
    End Sub
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            ' Rows are read from ds by BS.Position, which assumes BS has no sort or filter. At
            ' position -1 each line fails and is skipped, so the boxes keep their earlier text.
            .TEXT1.Text = ds.Tables("ASSETS").Rows(BS.Position).Item("ASS1").ToString
            .TEXT2.Text = ds.Tables("ASSETS").Rows(BS.Position).Item("ASS2").ToString
            .ComboBox1.Text = ds.Tables("ASSETS").Rows(BS.Position).Item("ASS3").ToString
            ' The picker takes the date from the column's string form.
            .DATETIMEPICKER.Text = ds.Tables("ASSETS").Rows(BS.Position).Item("ASS4").ToString
            .TEXT3.Text = ds.Tables("ASSETS").Rows(BS.Position).Item("ASS5").ToString
            .TEXT4.Text = ds.Tables("ASSETS").Rows(BS.Position).Item("ASS6").ToString
            .TEXT5.Text = ds.Tables("ASSETS").Rows(BS.Position).Item("ASS7").ToString
            .TEXT6.Text = ds.Tables("ASSETS").Rows(BS.Position).Item("ASS8").ToString
            .TEXT7.Text = ds.Tables("ASSETS").Rows(BS.Position).Item("ASS9").ToString
            .TEXT8.Text = ds.Tables("ASSETS").Rows(BS.Position).Item("ASS10").ToString
            .TEXT9.Text = ds.Tables("ASSETS").Rows(BS.Position).Item("ASS11").ToString
        End With
    End Sub
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        ' The position is saved because the reload after the update resets BS.
        k = BS.Position
        Call UPDATERECORD()
        Call frmAssets_Load(sender, e)
        BS.Position = k
        Call RecordCount()
    End Sub
    Private Sub UPDATERECORD()
        On Error Resume Next
        Dim sql As String
        ' The row is found by ASS1 from TEXT1. If no row matches, nothing changes and no error is
        ' raised. ASS9 is overwritten with the current USERNAME on every edit.
        sql = " Update ASSETS " & _
                   "SET  ASS2 = @ASS2, " & _
                        "ASS3 = @ASS3, " & _
                        "ASS4 = @ASS4, " & _
                        "ASS5 = @ASS5, " & _
                        "ASS6 = @ASS6, " & _
                        "ASS7 = @ASS7, " & _
                        "ASS8 = @ASS8, " & _
                        "ASS9 = @ASS9, " & _
                        "ASS10 = @ASS10, " & _
                        "ASS11 = @ASS11 " & _
              "WHERE ASS1 = @ASS1"

        Dim sqlcmd9 As New SqlClient.SqlCommand()
        sqlcmd9.CommandType = CommandType.Text
        sqlcmd9.Connection = SqlConnection1
        With sqlcmd9
            .CommandType = CommandType.Text
            .Connection = Module1.SqlConnection1
            .Parameters.Add("@ASS1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@ASS2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@ASS3", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@ASS4", SqlDbType.DateTime).Value = DATETIMEPICKER.Text.Trim
            .Parameters.Add("@ASS5", SqlDbType.Float).Value = TEXT3.Text.Trim
            .Parameters.Add("@ASS6", SqlDbType.Float).Value = TEXT4.Text.Trim
            .Parameters.Add("@ASS7", SqlDbType.Float).Value = TEXT5.Text.Trim
            .Parameters.Add("@ASS8", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@ASS9", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@ASS10", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@ASS11", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .CommandText = sql
        End With
        If Module1.SqlConnection1.State = ConnectionState.Open Then
            Module1.SqlConnection1.Close()
        End If
        Module1.SqlConnection1.Open()
        ' As in SAVERECORD, clearing Err here lets the check below report only a failure of the
        ' update.
        Err.Clear()
        sqlcmd9.ExecuteNonQuery()
        If Err.Number <> 0 Then
            MessageBox.Show(Err.Description, "تعديل", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        End If
        SqlConnection1.Close()
    End Sub
    Private Sub LISTBOX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LISTBOX.Click
        ' The list box is bound to BS, so its selected index is the matching BS position. The
        ' PositionChanged handler also refreshes the counter.
        BS.Position = LISTBOX.SelectedIndex
        Call DISPLAYRECORD()
    End Sub
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        On Error Resume Next
        ' The name box is used only by the name-and-date search, so it is enabled only when that
        ' option is chosen.
        ComboBox2.Enabled = True
    End Sub
    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        On Error Resume Next
        ' The date-only search ignores the name, so the box is disabled to show that.
        ComboBox2.Enabled = False
    End Sub
End Class
