' Keeps a form of bank transaction rows in step with the BANKS table. Every change goes straight
' to the database as a parameterised INSERT or UPDATE, and the whole table is then reloaded into
' the shared dataset ds. BS tracks the current row over that dataset, and each position change
' calls RecordCount, which sets the navigation buttons and copies the row into the unbound
' controls through DISPLAYRECORD. SEARCHBALANCEBANKS and the TextChanged handler derive the
' balance fields. The save, edit and review actions store the position before reloading and
' restore it afterwards.
Imports System.Data.SqlClient
Public Class frmBanks1
    ''' <summary>
    ''' Position source over ds.Tables("BANKS"); its PositionChanged event drives the display
    ''' refresh.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' Positions stored before a reload: l by the review action, m by save, n by edit.
    ''' </summary>
    Dim l, m, n As Integer
    ''' <summary>
    ''' Set by SAVERECORD and UPDATERECORD, and read by their callers to skip reloading or stop the
    ''' batch loop.
    ''' </summary>
    Private writeFailed As Boolean

    ''' <summary>
    ''' Also called after every write, so each save, edit or delete reloads the full table, sorted
    ''' by BNK1.
    ''' </summary>
    Private Sub frmBanks1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        'Fill Datasets From Database
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim selectstring As String = "SELECT * FROM BANKS ORDER BY BNK1"
        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(selectstring, SqlConnection1)
        ' Clearing first makes a reload replace the old rows instead of merging them.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "BANKS")
        BS.DataSource = ds
        BS.DataMember = "BANKS"
        ds.EnforceConstraints = True
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        'END FILL !!!
        SHOWBUTTON()
        ' The two combo lists come from the values already stored in columns BNK5 and BNK12.
        FILLCOMBOBOX("BANKS", "BNK5", ComboBox3)
        FILLCOMBOBOX("BANKS", "BNK12", ComboBox4)
        RecordCount()
    End Sub

    ''' <summary>
    ''' Recomputes TEXT6 as TEXT3 + TEXT5 - TEXT4 to two decimals, e.g. 300 + 150 - 50 gives
    ''' "400.00". It also runs when SEARCHBALANCEBANKS writes TEXT3, so the result follows a new
    ''' opening balance.
    ''' </summary>
    Private Sub TEXT3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TEXT3.TextChanged, TEXT5.TextChanged, TEXT4.TextChanged
        On Error Resume Next
        TEXT6.Text = Format((Val(TEXT3.Text) + Val(TEXT5.Text)) - (Val(TEXT4.Text)), "Fixed")
    End Sub

    ''' <summary>
    ''' Shows "current / total" and refreshes the fields. On an empty table Position is -1, so the
    ''' label reads 0 for both, and all four navigation buttons end up disabled.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim bEnableFirst, bEnableLast As Boolean
        bEnableFirst = False
        bEnableLast = False
        Dim total, current As Integer
        total = BS.Count
        current = BS.Position + 1
        RECORDSLABEL.Text = current.ToString & " من " & total.ToString
        If BS.Position > 0 Then
            bEnableFirst = True
        End If
        ' Compares with the table's row count rather than BS.Count; the two match only while BS
        ' has no sort or filter.
        If BS.Position < ds.Tables("BANKS").Rows.Count - 1 Then
            bEnableLast = True
        End If
        FIRSTBUTTON.Enabled = bEnableFirst
        PREVIOUSBUTTON.Enabled = bEnableFirst
        NEXTBUTTON.Enabled = bEnableLast
        LASTBUTTON.Enabled = bEnableLast
        DISPLAYRECORD()
    End Sub

    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    ''' <summary>
    ''' Save, edit, delete and review buttons take their Enabled state from the values BUTTON1 to
    ''' BUTTON4, held outside this form.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
        REVIEWERBUTTON.Enabled = BUTTON4
    End Sub

    ''' <summary>
    ''' Sets TEXT3 to the sum of BNK9 minus the sum of BNK8 over earlier rows (smaller BNK1) with
    ''' the same BNK5. For example, earlier credits of 500 and debits of 200 give 300.
    ''' </summary>
    Private Sub SEARCHBALANCEBANKS()
        On Error Resume Next
        Dim selectstring As String
        ' An aggregate with no GROUP BY returns one row. When nothing matches, both sums are NULL,
        ' ToString gives "", and Val turns that into 0.
        selectstring = "SELECT Sum(BANKS.BNK8) AS SumDEBIT,Sum(BANKS.BNK9) AS SumCREDIT FROM BANKS  WHERE (BANKS.BNK5)=@BNK5 AND BANKS.BNK1 <@BNK1"
        Dim dataadapter As SqlClient.SqlDataAdapter
        Dim dataset As DataSet
        Dim connection As New SqlConnection(constring)
        dataset = New DataSet
        dataadapter = New SqlClient.SqlDataAdapter(selectstring, connection)
        dataadapter.SelectCommand.Parameters.Add("@BNK5", SqlDbType.NVarChar).Value = ComboBox3.Text
        dataadapter.SelectCommand.Parameters.Add("@BNK1", SqlDbType.NVarChar).Value = TEXT1.Text
        dataset.Clear()
        dataadapter.Fill(dataset, "BANKS")
        If dataset.Tables(0).Rows.Count > 0 Then
            TEXT3.Text = (Val((dataset.Tables(0).Rows(0).Item(1).ToString))) - (Val((dataset.Tables(0).Rows(0).Item(0).ToString)))
        Else
            TEXT3.Text = "0"
        End If
        dataadapter.Dispose()
        connection.Close()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        On Error Resume Next
        SEARCHBALANCEBANKS()
    End Sub

    ''' <summary>
    ''' Wired to ComboBox3.Click, so clicking the BNK5 combo recomputes the balance without a
    ''' selection change.
    ''' </summary>
    Private Sub ComboBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.Click
        On Error Resume Next
        SEARCHBALANCEBANKS()
    End Sub

    ''' <summary>
    ''' The first choice enables only TEXT5 (BNK9) and the second only TEXT4 (BNK8), so a row
    ''' records one side of the movement. Any other text leaves both as they are.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        On Error Resume Next
        Select Case ComboBox1.Text
            Case "ايداع"
                TEXT5.Enabled = True
                TEXT4.Enabled = False
            Case "صرف"
                TEXT5.Enabled = False
                TEXT4.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Enter in any listed field acts as Tab and moves focus to the next control.
    ''' </summary>
    Private Sub TEXT2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT2.KeyDown, DATETIMEPICKER1.KeyDown, DATETIMEPICKER2.KeyDown, ComboBox1.KeyDown, ComboBox3.KeyDown, ComboBox4.KeyDown, ComboBox2.KeyDown, TEXT5.KeyDown, TEXT4.KeyDown, TEXT7.KeyDown, TEXT6.KeyDown, TEXT3.KeyDown, TEXT10.KeyDown, TEXT9.KeyDown, TEXT8.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub

    ''' <summary>
    ''' Prepares an empty entry with the next free BNK1; nothing is written until SAVEBUTTON.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        CLEARDATA()
        MAXRECORD()
        DATETIMEPICKER1.Focus()
    End Sub

    ''' <summary>
    ''' Walks only the form's direct child controls, so text boxes inside containers keep their
    ''' text.
    ''' </summary>
    Private Sub CLEARDATA()
        On Error Resume Next
        For Each ctl As Control In Controls
            If TypeOf ctl Is TextBox Or TypeOf ctl Is ComboBox Then
                ctl.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Puts MAX(BNK1) + 1 in TEXT1, e.g. 41 gives 42. On an empty table ExecuteScalar returns
    ''' DBNull, the CInt fails and is skipped, MaxDr stays 0, and TEXT1 becomes 1.
    ''' </summary>
    Private Sub MAXRECORD()
        On Error Resume Next
        Dim MaxDr As Integer
        Dim selectstring As String
        selectstring = "SELECT MAX(BNK1) FROM BANKS"
        Dim command As New SqlCommand
        With command
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SqlConnection1.Open()
            .CommandText = selectstring
            MaxDr = CInt(.ExecuteScalar)
        End With
        TEXT1.Text = Val(MaxDr) + 1
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' The delete runs without On Error. The reload then rebuilds ds and moves the display back to
    ''' the first row.
    ''' </summary>
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("BANKS", "BNK1", TEXT1, BS, True)
        frmBanks1_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Puts the current user in TEXT9 and today's date in TEXT10, then writes them as BNK15 and
    ''' BNK16 through the edit path.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        l = BS.Position
        TEXT9.Text = USERNAME
        TEXT10.Text = Format(Now.Date, "dd-MM-yyyy")
        EDITBUTTON_Click(sender, e)
        If writeFailed Then Exit Sub
        BS.Position = l
        RecordCount()
    End Sub

    ''' <summary>
    ''' Recomputes the opening balance of each row in BNK1 order and writes it back. Setting
    ''' Position shows the row, SEARCHBALANCEBANKS replaces TEXT3, and EDITBUTTON_Click updates and
    ''' reloads. The reload keeps the same sort, so index MN still points to the same row. The loop
    ''' stops at the first failed write.
    ''' </summary>
    Private Sub BALANCEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BALANCEBUTTON.Click
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor
        For MN As Integer = 0 To BS.Count - 1
            BS.Position = MN
            ProgressBar1.Visible = True
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = BS.Count - 1
            ProgressBar1.Value = MN
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SEARCHBALANCEBANKS()
            EDITBUTTON_Click(sender, e)
            If writeFailed Then Exit For
        Next
        FIRSTBUTTON_Click(sender, e)
        ProgressBar1.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' RecordCount is also called directly, since PositionChanged does not fire when the position
    ''' stays the same.
    ''' </summary>
    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        BS.Position = 0
        RecordCount()
    End Sub

    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        BS.Position = (BS.Position - 1)
        RecordCount()
    End Sub

    Private Sub NEXTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEXTBUTTON.Click
        On Error Resume Next
        BS.Position = (BS.Position + 1)
        RecordCount()
    End Sub

    Private Sub LASTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LASTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Count - 1
        RecordCount()
    End Sub

    ''' <summary>
    ''' Because the fields are unbound, RecordCount's redisplay from ds is what undoes unsaved
    ''' typing.
    ''' </summary>
    Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
        On Error Resume Next
        BS.CancelEdit()
        RecordCount()
    End Sub

    ''' <summary>
    ''' m holds the row count before the insert and decides the position chosen after the reload.
    ''' </summary>
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        m = BS.Count
        SAVERECORD()
        If writeFailed Then Exit Sub
        frmBanks1_Load(sender, e)
        BS.Position = m + 1
        RecordCount()
    End Sub

    ''' <summary>
    ''' Inserts the form as a new row with every value sent as NVarChar, BNK14 set to the current
    ''' user and BNK15/BNK16 left empty. A duplicate or invalid BNK1 shows up as a failed write.
    ''' </summary>
    Private Sub SAVERECORD()
        On Error Resume Next
        Dim strsql As String = "INSERT INTO BANKS(BNK1, BNK2, BNK3, BNK4, BNK5, BNK6, BNK7, BNK8, BNK9, BNK10, BNK11, BNK12, BNK13, BNK14, BNK15, BNK16) VALUES     (@BNK1, @BNK2, @BNK3, @BNK4, @BNK5, @BNK6, @BNK7, @BNK8, @BNK9, @BNK10, @BNK11, @BNK12, @BNK13, @BNK14, @BNK15, @BNK16)"
        Dim cmd As New SqlCommand
        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@BNK1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@BNK2", SqlDbType.NVarChar).Value = DATETIMEPICKER1.Text.Trim
            .Parameters.Add("@BNK3", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@BNK4", SqlDbType.NVarChar).Value = ComboBox2.Text.Trim
            .Parameters.Add("@BNK5", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@BNK6", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@BNK7", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@BNK8", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@BNK9", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@BNK10", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@BNK11", SqlDbType.NVarChar).Value = DATETIMEPICKER2.Text.Trim
            .Parameters.Add("@BNK12", SqlDbType.NVarChar).Value = ComboBox4.Text.Trim
            .Parameters.Add("@BNK13", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@BNK14", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@BNK15", SqlDbType.NVarChar).Value = ""
            .Parameters.Add("@BNK16", SqlDbType.NVarChar).Value = ""
            .CommandText = strsql
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        cmd.ExecuteNonQuery()
        ' Err has been clear since the On Error line, so any error raised in this method,
        ' including from ExecuteNonQuery, sets writeFailed.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()

    End Sub

    ''' <summary>
    ''' Reads from the table row at BS.Position rather than through bindings, which assumes table
    ''' order and BS order are the same. When the position is -1, every line fails and is skipped,
    ''' so the fields keep their old text.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK1").ToString()
            .DATETIMEPICKER1.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK2").ToString()
            .ComboBox1.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK3").ToString()
            .ComboBox2.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK4").ToString()
            .ComboBox3.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK5").ToString()
            .TEXT2.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK6").ToString()
            .TEXT3.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK7").ToString()
            .TEXT4.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK8").ToString()
            .TEXT5.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK9").ToString()
            .TEXT6.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK10").ToString
            .DATETIMEPICKER2.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK11").ToString()
            .ComboBox4.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK12").ToString()
            .TEXT7.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK13").ToString()
            .TEXT8.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK14").ToString()
            .TEXT9.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK15").ToString()
            .TEXT10.Text = ds.Tables("BANKS").Rows(BS.Position).Item("BNK16").ToString()
        End With
    End Sub

    ''' <summary>
    ''' Stores the position before the reload, because frmBanks1_Load clears ds and resets BS.
    ''' </summary>
    Private Sub EDITBUTTON_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        n = BS.Position
        UPDATERECORD()
        If writeFailed Then Exit Sub
        frmBanks1_Load(sender, e)
        BS.Position = n
        RecordCount()
    End Sub

    ''' <summary>
    ''' Updates the row whose BNK1 equals TEXT1, so editing TEXT1 targets a different row instead of
    ''' renaming this one. BNK14 is overwritten with the current user on every update.
    ''' </summary>
    Private Sub UPDATERECORD()
        On Error Resume Next
        Dim cmd As SqlCommand
        Dim strsql As String = " Update BANKS SET  BNK2 = @BNK2, BNK3 = @BNK3, BNK4 = @BNK4, BNK5 = @BNK5, BNK6 = @BNK6, BNK7 = @BNK7, BNK8 = @BNK8, BNK9 = @BNK9, BNK10 = @BNK10, BNK11 = @BNK11, BNK12 = @BNK12, BNK13 = @BNK13, BNK14 = @BNK14, BNK15 = @BNK15, BNK16 = @BNK16 WHERE BNK1 = @BNK1"
        cmd = New SqlCommand
        cmd.CommandType = CommandType.Text
        cmd.Connection = SqlConnection1
        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@BNK1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@BNK2", SqlDbType.NVarChar).Value = DATETIMEPICKER1.Text.Trim
            .Parameters.Add("@BNK3", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@BNK4", SqlDbType.NVarChar).Value = ComboBox2.Text.Trim
            .Parameters.Add("@BNK5", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@BNK6", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@BNK7", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@BNK8", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@BNK9", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@BNK10", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@BNK11", SqlDbType.NVarChar).Value = DATETIMEPICKER2.Text.Trim
            .Parameters.Add("@BNK12", SqlDbType.NVarChar).Value = ComboBox4.Text.Trim
            .Parameters.Add("@BNK13", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@BNK14", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@BNK15", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@BNK16", SqlDbType.NVarChar).Value = TEXT10.Text.Trim

            .CommandText = strsql
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        cmd.ExecuteNonQuery()
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()

    End Sub

End Class
