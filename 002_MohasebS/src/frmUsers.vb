Imports System.Data
Imports System.Data.SqlClient
Public Class frmUsers

    ''' <summary>
    ''' Declared WithEvents so its PositionChanged event can refresh the label, the buttons and the
    ''' boxes; its Position is the only record of which row is on screen.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' Set True by SEARCHUSERS when USR2 already exists or the lookup failed; SAVEBUTTON_Click
    ''' reads it and resets it to False before leaving.
    ''' </summary>
    Private flag As Boolean = False

#Region "تحميل الفورم"
    ''' <summary>
    ''' Also serves as the refresh routine: the delete, save and edit handlers call it again after
    ''' writing so the table is reread from the database.
    ''' </summary>
    Private Sub frmUsers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        SqlConnection1.ConnectionString = constring
        ' Constraints are switched off while the table is emptied and refilled, and switched back
        ' on once the fill is done.
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim selectSQL As String = "SELECT * FROM USERS ORDER BY USR1"
        SqlDataAdapter1 = New SqlDataAdapter(selectSQL, SqlConnection1)
        ' Emptying first keeps a reload from stacking the fresh rows on top of the ones already
        ' held.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "USERS")
        BS.DataSource = ds
        BS.DataMember = "USERS"
        ds.EnforceConstraints = True
        SqlDataAdapter1.Dispose()
        ' The connection was opened explicitly above, so it is closed here; each later write opens
        ' it again itself.
        SqlConnection1.Close()
        '-----------------------------------------------
        RecordCount()
    End Sub
#End Region

#Region "كود التنقل بين السجلات"
    ''' <summary>
    ''' Builds the position label and enables the navigation buttons, then shows the current row.
    ''' With five rows at position 0 the label shows 1 and 5 around an Arabic word, first and
    ''' previous are disabled and next and last enabled; at position 4 it is the reverse.
    ''' </summary>
    Private Sub RecordCount()

        On Error Resume Next
        Dim f As Boolean = False
        Dim l As Boolean = False
        Dim x As Integer
        Dim tc As Integer
        x = BS.Position + 1
        tc = BS.Count
        RECORDSLABEL.Text = x.ToString + " من " + tc.ToString
        If BS.Position > 0 Then
            f = True
        End If
        ' Compares against the table's row count rather than BS.Count; the two agree because the
        ' binding source is never filtered here.
        If BS.Position < ds.Tables("USERS").Rows.Count - 1 Then
            l = True
        End If
        FIRSTBUTTON.Enabled = f
        PREVIOUSBUTTON.Enabled = f
        NEXTBUTTON.Enabled = l
        LASTBUTTON.Enabled = l
        ' Runs on every call, so any refresh overwrites whatever was typed into the boxes with the
        ' stored row.
        DISPLAYRECORD()
    End Sub
    ''' <summary>
    ''' Fires only when the position actually moves; the click handlers also call RecordCount
    ''' directly, so a click that leaves the position unchanged still redraws.
    ''' </summary>
    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub


#End Region

#Region "كود الـ Tap Kay"
    ''' <summary>
    ''' Enter moves focus forward as Tab would, across each of the listed text boxes and check
    ''' boxes.
    ''' </summary>
    Private Sub TEXT2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT2.KeyDown, TEXT3.KeyDown, CheckBox1.KeyDown, TEXT4.KeyDown, CheckBox2.KeyDown, CheckBox3.KeyDown, CheckBox4.KeyDown, CheckBox5.KeyDown, CheckBox6.KeyDown, CheckBox7.KeyDown, CheckBox8.KeyDown, CheckBox9.KeyDown, CheckBox10.KeyDown, CheckBox11.KeyDown, CheckBox12.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub
#End Region

#Region "كود إضافة سجل جديد"


    ''' <summary>
    ''' Only prepares the boxes for a new row; nothing is written until the save button is pressed.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        CLEARDATA()
        MAXRECORD()
        TEXT2.Focus()

    End Sub
    ''' <summary>
    ''' Text boxes and combo boxes are cleared only when they sit directly on the form, and check
    ''' boxes only inside GroupBox1. The inner loop runs once per form control, so the check boxes
    ''' are cleared repeatedly with the same result.
    ''' </summary>
    Private Sub CLEARDATA()
        On Error Resume Next
        Dim c As System.Windows.Forms.Control
        Dim co As System.Windows.Forms.CheckBox

        For Each c In Controls
            If TypeOf c Is TextBox Or TypeOf c Is ComboBox Then
                c.Text = ""
            End If
            For Each co In GroupBox1.Controls
                If TypeOf co Is CheckBox Then
                    co.Checked = False
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Proposes the next key as the largest USR1 plus one, e.g. a maximum of 7 puts 8 in TEXT1.
    ''' </summary>
    Private Sub MAXRECORD()

        On Error Resume Next
        Dim SelecTSQL As String
        Dim i As Integer
        Dim cmd As SqlCommand

        SelecTSQL = "SELECT MAX(USR1) FROM USERS"

        cmd = New SqlCommand
        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            ' Closing first means the Open below cannot fail on a connection left open.
            If SqlConnection1.State = ConnectionState.Open Then
                SqlConnection1.Close()
            End If
            SqlConnection1.Open()


            .CommandText = SelecTSQL
            ' On an empty table MAX returns NULL, so CInt raises an error that is skipped; i stays
            ' 0 and TEXT1 becomes 1.
            i = CInt(.ExecuteScalar)
        End With


        TEXT1.Text = Val(i) + 1
        SqlConnection1.Close()


    End Sub
#End Region

#Region "كود حذف سجل"
    ''' <summary>
    ''' Passes the table, the key column, the key box, the binding source and True to
    ''' MYDELETERECORD, then rereads the table whatever the outcome.
    ''' </summary>
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("USERS", "USR1", TEXT1, BS, True)

        frmUsers_Load(sender, e)

    End Sub

#End Region

#Region "كود الغاء سجل"
    Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
        On Error Resume Next
        ' Because the boxes are filled by hand, the RecordCount call afterward is what puts the
        ' stored values back on screen.
        BS.CancelEdit()
        RecordCount()

    End Sub
#End Region

#Region "التنقل بين السجلات"

    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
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
        BS.Position = BS.Count - 1
        RecordCount()

    End Sub
#End Region

#Region "حفظ بيانات عميل جديد"
    ''' <summary>
    ''' Runs the duplicate check on USR2 first; a True flag ends the save after resetting it, before
    ''' anything else is checked.
    ''' </summary>
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click

        On Error Resume Next
        ' Holds the row count from before the insert, which is then used to choose a position
        ' after reloading.
        Static j As Integer
        j = BS.Count
        SEARCHUSERS()
        If flag = True Then
            flag = False
            Exit Sub
        End If
        ' TEXT3 must equal TEXT4 exactly; on a mismatch focus goes to TEXT4 and nothing is saved.
        If TEXT3.Text <> TEXT4.Text Then
            MessageBox.Show("من فضلك تأكد من صحة كلمة المرور", "حفظ سجل", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information, _
                            MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            TEXT4.Focus()
            Exit Sub
        End If

        ' SAVERECORD reports its own errors, so the reload below runs whether or not the insert
        ' succeeded.
        SAVERECORD()

        frmUsers_Load(sender, e)
        RecordCount()

1000:   BS.Position = j + 1

    End Sub

    ''' <summary>
    ''' Inserts one row from the boxes; the text values are trimmed, and each check box becomes 1
    ''' when checked and 0 otherwise.
    ''' </summary>
    Private Sub SAVERECORD()
        On Error GoTo SaveFailed
        Dim insertSQL As String
        Dim CMD As SqlCommand

        insertSQL = "INSERT INTO USERS(USR1, USR2, USR3, USR4, USR5, USR6, USR7, USR8, USR9, USR10, USR11, USR12, USR13, USR14, USR15, USR16) " & _
                    "VALUES     (@USR1, @USR2, @USR3, @USR4, @USR5, @USR6, @USR7, @USR8, @USR9, @USR10, @USR11, @USR12, @USR13, @USR14, @USR15, @USR16)"

        CMD = New SqlCommand()

        With CMD
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            .Parameters.Add("@USR1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@USR2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@USR3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@USR4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@USR5", SqlDbType.Int).Value = Convert.ToInt32(CheckBox1.Checked)
            .Parameters.Add("@USR6", SqlDbType.Int).Value = Convert.ToInt32(CheckBox2.Checked)
            .Parameters.Add("@USR7", SqlDbType.Int).Value = Convert.ToInt32(CheckBox3.Checked)
            .Parameters.Add("@USR8", SqlDbType.Int).Value = Convert.ToInt32(CheckBox4.Checked)
            .Parameters.Add("@USR9", SqlDbType.Int).Value = Convert.ToInt32(CheckBox5.Checked)
            .Parameters.Add("@USR10", SqlDbType.Int).Value = Convert.ToInt32(CheckBox6.Checked)
            .Parameters.Add("@USR11", SqlDbType.Int).Value = Convert.ToInt32(CheckBox7.Checked)
            .Parameters.Add("@USR12", SqlDbType.Int).Value = Convert.ToInt32(CheckBox8.Checked)
            .Parameters.Add("@USR13", SqlDbType.Int).Value = Convert.ToInt32(CheckBox9.Checked)
            .Parameters.Add("@USR14", SqlDbType.Int).Value = Convert.ToInt32(CheckBox10.Checked)
            .Parameters.Add("@USR15", SqlDbType.Int).Value = Convert.ToInt32(CheckBox11.Checked)
            .Parameters.Add("@USR16", SqlDbType.Int).Value = Convert.ToInt32(CheckBox12.Checked)
            .CommandText = insertSQL
        End With

        ' The same close-before-open step as in MAXRECORD.
        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If

        SqlConnection1.Open()
        CMD.ExecuteNonQuery()
        SqlConnection1.Close()
        Exit Sub
' On any error the connection is closed and the error text is shown, so a failed insert never
' reaches the caller as an exception.
SaveFailed:
        SqlConnection1.Close()
        MessageBox.Show(Err.Description, "حفظ سجل", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error, _
                        MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)

    End Sub

    ''' <summary>
    ''' Looks up TEXT2 in USR2 through its own connection, which Fill opens and closes itself. A
    ''' matching row or an error sets flag, which stops the save.
    ''' </summary>
    Private Sub SEARCHUSERS()
        On Error GoTo SearchFailed
        ' Cleared first so that a result left by an earlier call cannot block this one.
        flag = False
        Dim cnNames As New SqlConnection(constring)
        Dim daNames As SqlDataAdapter
        Dim dsNames As DataSet
        Dim selectSql As String
        selectSql = "SELECT USR2  FROM USERS " & _
        " WHERE (USERS.USR2)=@USR2"

        dsNames = New DataSet
        daNames = New SqlDataAdapter(selectSql, cnNames)
        ' The value is passed as a parameter exactly as typed.
        daNames.SelectCommand.Parameters.AddWithValue("@USR2", TEXT2.Text)
        dsNames.Clear()
        daNames.Fill(dsNames, "USERS")
        If dsNames.Tables(0).Rows.Count >= 1 Then
            MessageBox.Show("تم تسجيل بيانات المستخدم سابقاً", "تكرار بيانات مستخدم", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error, _
                            MessageBoxDefaultButton.Button2, _
                            MessageBoxOptions.RtlReading)
            TEXT2.Focus()
            flag = True
            Exit Sub
        End If
        daNames.Dispose()
        cnNames.Close()
        Exit Sub
SearchFailed:
        flag = True
        MessageBox.Show(Err.Description, "تكرار بيانات مستخدم", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error, _
                        MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
    End Sub

    ''' <summary>
    ''' Reads the row at BS.Position straight from the table. This matches the binding source
    ''' because it is neither sorted nor filtered, and the row order comes from ORDER BY USR1.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("USERS").Rows(BS.Position).Item("USR1").ToString()
            .TEXT2.Text = ds.Tables("USERS").Rows(BS.Position).Item("USR2").ToString()
            .TEXT3.Text = ds.Tables("USERS").Rows(BS.Position).Item("USR3").ToString()
            .TEXT4.Text = ds.Tables("USERS").Rows(BS.Position).Item("USR4").ToString()
            ' The stored value's text is converted to Boolean, so "1" or "True" checks the box and
            ' "0" or "False" clears it. A value that cannot convert leaves the box unchanged under
            ' Resume Next.
            .CheckBox1.Checked = ds.Tables("USERS").Rows(BS.Position).Item("USR5").ToString()
            .CheckBox2.Checked = ds.Tables("USERS").Rows(BS.Position).Item("USR6").ToString()
            .CheckBox3.Checked = ds.Tables("USERS").Rows(BS.Position).Item("USR7").ToString()
            .CheckBox4.Checked = ds.Tables("USERS").Rows(BS.Position).Item("USR8").ToString()
            .CheckBox5.Checked = ds.Tables("USERS").Rows(BS.Position).Item("USR9").ToString()
            .CheckBox6.Checked = ds.Tables("USERS").Rows(BS.Position).Item("USR10").ToString()
            .CheckBox7.Checked = ds.Tables("USERS").Rows(BS.Position).Item("USR11").ToString()
            .CheckBox8.Checked = ds.Tables("USERS").Rows(BS.Position).Item("USR12").ToString()
            .CheckBox9.Checked = ds.Tables("USERS").Rows(BS.Position).Item("USR13").ToString()
            .CheckBox10.Checked = ds.Tables("USERS").Rows(BS.Position).Item("USR14").ToString()
            .CheckBox11.Checked = ds.Tables("USERS").Rows(BS.Position).Item("USR15").ToString()
            .CheckBox12.Checked = ds.Tables("USERS").Rows(BS.Position).Item("USR16").ToString()

        End With
    End Sub

#End Region

#Region "تعديل السجل"
    ''' <summary>
    ''' Writes the current boxes back to the row keyed by TEXT1 and returns to the same position
    ''' after rereading; e.g. editing at position 3 reloads and shows position 3 again.
    ''' </summary>
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Static oldPosition As Integer
        oldPosition = BS.Position

        ' flag is set only by the duplicate check; any True value still left here stops the edit.
        If flag = True Then
            Exit Sub
        End If
        If TEXT3.Text <> TEXT4.Text Then
            MessageBox.Show("من فضلك تأكد من صحة كلمة المرور", "حفظ سجل", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information, _
                            MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            TEXT4.Focus()
            ' A mismatch skips the update and the reload and simply redisplays the stored row,
            ' discarding the typed changes.
            GoTo 1000
        End If
        UPDATERECORD()

        frmUsers_Load(sender, e)

1000:   BS.Position = oldPosition
        RecordCount()
    End Sub
    ''' <summary>
    ''' USR1 serves only as the WHERE key and is never changed. If no row has that key, nothing is
    ''' updated and no message appears.
    ''' </summary>
    Private Sub UPDATERECORD()
        On Error GoTo UpdateFailed
        Dim CMD As SqlCommand
        Dim UPDATESQL As String
        UPDATESQL = " Update USERS SET " & _
                         " USR2 = @USR2, USR3 = @USR3, USR4 = @USR4, USR5 = @USR5, " & _
                         "USR6 = @USR6, USR7 = @USR7, USR8 = @USR8, USR9 = @USR9, USR10 = @USR10, USR11 = @USR11, USR12 = @USR12, USR13 = @USR13, USR14 = @USR14, USR15 = @USR15, USR16 = @USR16 WHERE USR1 = @USR1"


        CMD = New SqlCommand
        CMD.CommandType = CommandType.Text
        CMD.Connection = SqlConnection1

        With CMD
            .Parameters.Add("@USR1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@USR2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@USR3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@USR4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@USR5", SqlDbType.Int).Value = Convert.ToInt32(CheckBox1.Checked)
            .Parameters.Add("@USR6", SqlDbType.Int).Value = Convert.ToInt32(CheckBox2.Checked)
            .Parameters.Add("@USR7", SqlDbType.Int).Value = Convert.ToInt32(CheckBox3.Checked)
            .Parameters.Add("@USR8", SqlDbType.Int).Value = Convert.ToInt32(CheckBox4.Checked)
            .Parameters.Add("@USR9", SqlDbType.Int).Value = Convert.ToInt32(CheckBox5.Checked)
            .Parameters.Add("@USR10", SqlDbType.Int).Value = Convert.ToInt32(CheckBox6.Checked)
            .Parameters.Add("@USR11", SqlDbType.Int).Value = Convert.ToInt32(CheckBox7.Checked)
            .Parameters.Add("@USR12", SqlDbType.Int).Value = Convert.ToInt32(CheckBox8.Checked)
            .Parameters.Add("@USR13", SqlDbType.Int).Value = Convert.ToInt32(CheckBox9.Checked)
            .Parameters.Add("@USR14", SqlDbType.Int).Value = Convert.ToInt32(CheckBox10.Checked)
            .Parameters.Add("@USR15", SqlDbType.Int).Value = Convert.ToInt32(CheckBox11.Checked)
            .Parameters.Add("@USR16", SqlDbType.Int).Value = Convert.ToInt32(CheckBox12.Checked)

        End With

        CMD.CommandText = UPDATESQL

        ' The same close-before-open step as in SAVERECORD.
        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If

        SqlConnection1.Open()
        CMD.ExecuteNonQuery()
        SqlConnection1.Close()
        Exit Sub
' Errors are shown here instead of reaching EDITBUTTON_Click, which reloads either way.
UpdateFailed:
        SqlConnection1.Close()
        MessageBox.Show(Err.Description, "حفظ سجل", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error, _
                        MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
    End Sub
#End Region

#Region "ترك الملفات"
    ''' <summary>
    ''' Releases the form's connection when the form closes.
    ''' </summary>
    Private Sub frmUsers_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        On Error Resume Next
        SqlConnection1.Dispose()
    End Sub

#End Region

End Class
