' Lets the user browse, add, edit, delete and print rows of the ACCOUNTSTREE table. The Load
' handler fills the form-level dataset ds, binds it through the BindingSource BS to the list box,
' fills the combo boxes and builds the tree view. RecordCount, which also runs on every BS
' position change, updates the counter label and navigation buttons, then calls DISPLAYRECORD to
' copy the row at BS.Position into the inputs. Save, edit and reviewer actions write with
' parameterized commands on SqlConnection1, record failure in writeFailed, and on success rerun
' the Load handler and set a position again.
Imports System.Data.SqlClient
Public Class frmAccounts1
    ''' <summary>
    ''' Replaced with a fresh report on each print, so no selection formula carries over from the
    ''' previous print.
    ''' </summary>
    Private rpt As New rptAccounts1
    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' Set by SAVERECORD and UPDATERECORD from Err.Number right after ExecuteNonQuery; callers
    ''' check it and skip the reload so the user's typed values stay on screen after a failed write.
    ''' </summary>
    Private writeFailed As Boolean
    Private Sub frmAccounts1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Resume Next a failed Open or Fill is skipped and the remaining steps still run,
        ' leaving ds empty or stale.
        On Error Resume Next

        SqlConnection1.ConnectionString = constring
        ' Constraints are off while rows are cleared and refilled, then turned back on at the end
        ' so they are checked once against the loaded rows.
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim myQuery As String = "SELECT * FROM ACCOUNTSTREE ORDER BY ACC1"
        SqlDataAdapter1 = New SqlDataAdapter(myQuery, SqlConnection1)
        ' Clearing first makes the repeated calls after save, edit and delete replace rows instead
        ' of appending duplicates.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "ACCOUNTSTREE")
        BS.DataSource = ds
        BS.DataMember = "ACCOUNTSTREE"
        ds.EnforceConstraints = True
        LISTBOX.DataSource = BS
        LISTBOX.DisplayMember = "ACC2"

        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        ' RecordCount must follow the binding, since it reads BS.Position and the ds table.
        Call SHOWBUTTON()
        Call FILLCOMBOBOX("ACCOUNTSTREE", "ACC3", ComboBox1)
        Call FILLCOMBOBOX("ACCOUNTSTREE", "ACC3", ComboBox5)
        Call FILLCOMBOBOX("ACCOUNTSTREE", "ACC4", ComboBox2)
        Call FILLCOMBOBOX("ACCOUNTSTREE", "ACC5", ComboBox3)
        Call RecordCount()
        Call DISPLAYTREEVIEW()

    End Sub
    ''' <summary>
    ''' Shows "position من total" and enables Back buttons when not on the first row and Forward
    ''' buttons when before the last. With 5 rows at position 4 the label reads "5 من 5", FIRST is
    ''' True and LAST is False because 4 &lt; 4 fails. With no rows Position is -1, so the label
    ''' reads "0 من 0" and all four buttons are disabled.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim FIRST As Boolean = False
        Dim LAST As Boolean = False
        Dim TOTAL As Integer = BS.Count
        Dim CURRENTPOSITION As Integer = BS.Position + 1
        With RECORDSLABEL

            .Text = CURRENTPOSITION.ToString & " من " & TOTAL.ToString
        End With
        If BS.Position > 0 Then FIRST = True
        If BS.Position < ds.Tables("ACCOUNTSTREE").Rows.Count - 1 Then LAST = True
        FIRSTBUTTON.Enabled = FIRST
        PREVIOUSBUTTON.Enabled = FIRST
        NEXTBUTTON.Enabled = LAST
        LASTBUTTON.Enabled = LAST
        ' Refreshing the inputs here keeps them in step with the position after every navigation.
        Call DISPLAYRECORD()
    End Sub

    ''' <summary>
    ''' Navigation buttons also call RecordCount after setting Position, so a click refreshes the
    ''' display twice; RecordCount only reads state, so repeating it changes nothing.
    ''' </summary>
    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        Call RecordCount()
    End Sub
    ''' <summary>
    ''' BUTTON1 to BUTTON4 decide which of save, edit, delete and reviewer are usable on this form.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
        REVIEWERBUTTON.Enabled = BUTTON4
    End Sub
    ''' <summary>
    ''' Enter is turned into Tab so data entry moves to the next control; TEXT1 and ComboBox5 are
    ''' not in this handler list.
    ''' </summary>
    Private Sub TEXT2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT8.KeyDown, TEXT7.KeyDown, TEXT6.KeyDown, TEXT5.KeyDown, TEXT4.KeyDown, TEXT3.KeyDown, TEXT2.KeyDown, ComboBox4.KeyDown, ComboBox3.KeyDown, ComboBox2.KeyDown, ComboBox1.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub

    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        ' Order matters: CLEARDATA empties TEXT1, then MAXRECORD writes the proposed next number
        ' into it.
        Call CLEARDATA()
        Call MAXRECORD()
        TEXT2.Focus()
    End Sub
    Private Sub CLEARDATA()
        On Error Resume Next
        Dim ctrl As Control
        ' Me.Controls holds only direct children of the form, so inputs placed inside a panel or
        ' group box are not cleared here.
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ctrl.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Proposes the next ACC1 as the current maximum plus one: a maximum of 12 puts 13 in TEXT1. On
    ''' an empty table ExecuteScalar returns DBNull, the assignment to MAX fails and is skipped, MAX
    ''' stays 0, and TEXT1 gets 1.
    ''' </summary>
    Private Sub MAXRECORD()
        On Error Resume Next
        Dim MyQuery As String = "SELECT MAX(ACC1) FROM ACCOUNTSTREE"
        Dim MyCommand As New SqlCommand
        Dim MAX As Integer
        With MyCommand
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' Closing first avoids the error Open raises on an already open connection.
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SqlConnection1.Open()
            .CommandText = MyQuery
            MAX = .ExecuteScalar
        End With
        TEXT1.Text = Val(MAX) + 1
        SqlConnection1.Close()
    End Sub
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        ' Deletes by the ACC1 in TEXT1, then reloads everything. This handler has no Resume Next,
        ' so errors here are raised to the caller.
        Call MYDELETERECORD("ACCOUNTSTREE", "ACC1", TEXT1, BS, True)
        frmAccounts1_Load(sender, e)
    End Sub

    ''' <summary>
    ''' RadioButton1 prints only accounts whose ACC3 equals ComboBox5 and needs a value there;
    ''' RadioButton2 prints all; with neither checked nothing is shown.
    ''' </summary>
    Private Sub PRINTBUTTON_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        Dim PRINTFORM As New frmPrint
        rpt = New rptAccounts1
        On Error Resume Next

        If RadioButton1.Checked = True Then
            If Len(ComboBox5.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل اسم الحساب  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox5.Focus()
                Exit Sub
            End If
            Call GETSERVERNAMEANDDATABASENAME(rpt, "AQSA", "", "")
            ' Single quotes are doubled so a name containing an apostrophe stays inside the
            ' formula's string literal.
            rpt.RecordSelectionFormula = "{ACCOUNTTREE.ACC3} ='" & ComboBox5.Text.Replace("'", "''") & "'"
            PRINTFORM.CrystalReportViewer1.ReportSource = rpt
            PRINTFORM.CrystalReportViewer1.Zoom(65)
            PRINTFORM.CrystalReportViewer1.RefreshReport()
            PRINTFORM.Show()
        ElseIf RadioButton2.Checked = True Then
            Call GETSERVERNAMEANDDATABASENAME(rpt, "AQSA", "", "")
            ' An empty formula applies no record filter, so every record is printed.
            rpt.RecordSelectionFormula = ""
            PRINTFORM.CrystalReportViewer1.ReportSource = rpt
            PRINTFORM.CrystalReportViewer1.Zoom(65)
            PRINTFORM.CrystalReportViewer1.RefreshReport()
            PRINTFORM.Show()

        End If

    End Sub
    ''' <summary>
    ''' Stamps TEXT7 with the current user and TEXT8 with today's date as dd-MM-yyyy, then saves
    ''' through the edit handler. With the date 5 March the text is "05-03-" followed by the
    ''' four-digit year.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        Static CURRENTPOSITION As Integer
        On Error Resume Next
        CURRENTPOSITION = BS.Position
        TEXT7.Text = USERNAME
        TEXT8.Text = Format(Now.Date, "dd-MM-yyyy")
        EDITBUTTON_Click(sender, e)
        ' On a failed update the stamped values stay in the inputs and position is not touched.
        If writeFailed Then Exit Sub
        BS.Position = CURRENTPOSITION
        Call RecordCount()
    End Sub

    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        BS.Position = 0
        Call RecordCount()
    End Sub

    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position - 1
        Call RecordCount()
    End Sub

    Private Sub NEXTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEXTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position + 1
        Call RecordCount()
    End Sub

    Private Sub LASTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LASTBUTTON.Click
        On Error Resume Next
        ' On an empty table this sets -1, which matches the empty state RecordCount handles.
        BS.Position = BS.Count - 1
        Call RecordCount()
    End Sub

    Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
        On Error Resume Next
        ' The inputs are not bound to BS; they were filled by DISPLAYRECORD, so it is the
        ' RecordCount call that overwrites typed changes with the stored row.
        BS.CancelEdit()
        Call RecordCount()
    End Sub

    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        Static CURRENTPOSITION As Integer
        On Error Resume Next
        ' find new record position
        CURRENTPOSITION = BS.Count
        ' Stops when the ACC2 value already exists, so no insert runs.
        If SEARCHUSERS() Then Exit Sub
        Call SAVERECORD()
        If writeFailed Then Exit Sub
        frmAccounts1_Load(sender, e)
        BS.Position = CURRENTPOSITION + 1
        RecordCount()

    End Sub

    ''' <summary>
    ''' Inserts all twelve columns as NVarChar from trimmed control text; ACC10 takes USERNAME
    ''' rather than TEXT6, and ACC1 comes from TEXT1, normally the number MAXRECORD proposed.
    ''' </summary>
    Private Sub SAVERECORD()
        On Error Resume Next
        Dim MYQUERY As String = "INSERT INTO ACCOUNTSTREE(ACC1, ACC2, ACC3, ACC4, ACC5, ACC6, ACC7, ACC8, ACC9, ACC10, ACC11, ACC12) VALUES     (@ACC1, @ACC2, @ACC3, @ACC4, @ACC5, @ACC6, @ACC7, @ACC8, @ACC9, @ACC10, @ACC11, @ACC12)"
        Dim mycommand As New SqlCommand
        With mycommand
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@ACC1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@ACC2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@ACC3", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@ACC4", SqlDbType.NVarChar).Value = ComboBox2.Text.Trim
            .Parameters.Add("@ACC5", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@ACC6", SqlDbType.NVarChar).Value = ComboBox4.Text.Trim
            .Parameters.Add("@ACC7", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@ACC8", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@ACC9", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@ACC10", SqlDbType.NVarChar).Value = USERNAME
            .Parameters.Add("@ACC11", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@ACC12", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .CommandText = MYQUERY
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        mycommand.ExecuteNonQuery()
        ' On Error Resume Next resets Err at the start of the procedure, so any failure in it,
        ' including Open or the insert, makes this True.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()

    End Sub
    ''' <summary>
    ''' Returns True and warns when a row with the same ACC2 exists; otherwise it keeps the default
    ''' False. The match uses the untrimmed TEXT2 text, whereas SAVERECORD stores the trimmed value.
    ''' </summary>
    Private Function SEARCHUSERS() As Boolean
        On Error Resume Next

        Dim con As New SqlConnection(constring)
        Dim FOUND As Object

        Dim MyQuery As String = "SELECT ACC2  FROM ACCOUNTSTREE  WHERE (ACCOUNTSTREE.ACC2)=@ACC2"
        Dim da As SqlDataAdapter
        ' This local ds hides the form-level ds, so the lookup does not disturb the bound rows.
        Dim ds As New DataSet()
        da = New SqlDataAdapter(MyQuery, con)
        da.SelectCommand.Parameters.Add("@ACC2", SqlDbType.NVarChar).Value = TEXT2.Text
        ds.Clear()
        da.Fill(ds, "ACCOUNTSTREE")
        If ds.Tables(0).Rows.Count >= 1 Then
            MessageBox.Show("تم تسجيل بيانات المستخدم سابقاً", "تكرار بيانات مستخدم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            TEXT2.Focus()
            FOUND = True
            SEARCHUSERS = True
            Exit Function
        Else
            da.Dispose()
            con.Close()
        End If

    End Function

    ''' <summary>
    ''' Reads the table row at BS.Position, which assumes BS shows rows in table order with no sort
    ''' or filter. At Position -1 each line fails and is skipped separately, so the inputs keep
    ''' their previous text.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("ACCOUNTSTREE").Rows(BS.Position)("ACC1").ToString
            .TEXT2.Text = ds.Tables("ACCOUNTSTREE").Rows(BS.Position)("ACC2").ToString
            .ComboBox1.Text = ds.Tables("ACCOUNTSTREE").Rows(BS.Position)("ACC3").ToString
            .ComboBox2.Text = ds.Tables("ACCOUNTSTREE").Rows(BS.Position)("ACC4").ToString
            .ComboBox3.Text = ds.Tables("ACCOUNTSTREE").Rows(BS.Position)("ACC5").ToString
            .ComboBox4.Text = ds.Tables("ACCOUNTSTREE").Rows(BS.Position)("ACC6").ToString
            .TEXT3.Text = ds.Tables("ACCOUNTSTREE").Rows(BS.Position)("ACC7").ToString
            .TEXT4.Text = ds.Tables("ACCOUNTSTREE").Rows(BS.Position)("ACC8").ToString
            .TEXT5.Text = ds.Tables("ACCOUNTSTREE").Rows(BS.Position)("ACC9").ToString
            .TEXT6.Text = ds.Tables("ACCOUNTSTREE").Rows(BS.Position)("ACC10").ToString
            .TEXT7.Text = ds.Tables("ACCOUNTSTREE").Rows(BS.Position)("ACC11").ToString
            .TEXT8.Text = ds.Tables("ACCOUNTSTREE").Rows(BS.Position)("ACC12").ToString
        End With
    End Sub

    ''' <summary>
    ''' Updates the row keyed by TEXT1, reloads, then returns to the same index.
    ''' </summary>
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        Static CURRENTPOSITION As Integer
        On Error Resume Next
        CURRENTPOSITION = BS.Position
        Call UPDATERECORD()
        If writeFailed Then Exit Sub
        frmAccounts1_Load(sender, e)
        BS.Position = CURRENTPOSITION
        Call RecordCount()
    End Sub
    ''' <summary>
    ''' ACC1 only locates the row; the other eleven columns are overwritten, with ACC10 from TEXT6.
    ''' If no row has that ACC1 the command affects zero rows without error, so writeFailed stays
    ''' False.
    ''' </summary>
    Private Sub UPDATERECORD()
        On Error Resume Next
        Dim MYQUERY As String = " Update ACCOUNTSTREE SET  ACC2 = @ACC2, ACC3 = @ACC3, ACC4 = @ACC4, ACC5 = @ACC5, ACC6 = @ACC6, ACC7 = @ACC7, ACC8 = @ACC8, ACC9 = @ACC9, ACC10 = @ACC10, ACC11 = @ACC11, ACC12 = @ACC12 WHERE ACC1 = @ACC1"
        Dim mycommand As New SqlCommand
        With mycommand
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
        End With
        With mycommand
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@ACC1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@ACC2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@ACC3", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@ACC4", SqlDbType.NVarChar).Value = ComboBox2.Text.Trim
            .Parameters.Add("@ACC5", SqlDbType.NVarChar).Value = ComboBox3.Text.Trim
            .Parameters.Add("@ACC6", SqlDbType.NVarChar).Value = ComboBox4.Text.Trim
            .Parameters.Add("@ACC7", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@ACC8", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@ACC9", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@ACC10", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@ACC11", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@ACC12", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .CommandText = MYQUERY
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        mycommand.ExecuteNonQuery()
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()
    End Sub

    Private Sub LISTBOX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LISTBOX.Click
        On Error Resume Next
        ' The list box is bound to BS, so its index is a BS position.
        BS.Position = LISTBOX.SelectedIndex
        Call DISPLAYRECORD()
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        On Error Resume Next
        ' The account name box is needed only for the filtered print.
        ComboBox5.Enabled = True
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        On Error Resume Next
        ComboBox5.Enabled = False
    End Sub

    ''' <summary>
    ''' Builds one root node per row with column 1 as its caption and columns 2 through 11 as ten
    ''' child nodes. Nodes(pos) addresses the root just added because the tree is cleared first and
    ''' roots are added in row order.
    ''' </summary>
    Private Sub DISPLAYTREEVIEW()
        On Error Resume Next
        TreeView1.Nodes.Clear()
        ds.AcceptChanges()
        With ds.Tables("ACCOUNTSTREE")
            For pos As Integer = 0 To .Rows.Count - 1 Step 1

                TreeView1.Nodes.Add(.Rows(pos).Item(1).ToString)
                TreeView1.Nodes(pos).Nodes.Add(.Rows(pos).Item(2).ToString)
                TreeView1.Nodes(pos).Nodes.Add(.Rows(pos).Item(3).ToString)
                TreeView1.Nodes(pos).Nodes.Add(.Rows(pos).Item(4).ToString)
                TreeView1.Nodes(pos).Nodes.Add(.Rows(pos).Item(5).ToString)
                TreeView1.Nodes(pos).Nodes.Add(.Rows(pos).Item(6).ToString)
                TreeView1.Nodes(pos).Nodes.Add(.Rows(pos).Item(7).ToString)
                TreeView1.Nodes(pos).Nodes.Add(.Rows(pos).Item(8).ToString)
                TreeView1.Nodes(pos).Nodes.Add(.Rows(pos).Item(9).ToString)
                TreeView1.Nodes(pos).Nodes.Add(.Rows(pos).Item(10).ToString)
                TreeView1.Nodes(pos).Nodes.Add(.Rows(pos).Item(11).ToString)
            Next
        End With

    End Sub

    ''' <summary>
    ''' Finds the row whose ACC2 equals the selected node's text and moves to it. A child node whose
    ''' text matches no ACC2 returns no rows, and the position stays unchanged.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        On Error Resume Next
        Dim MySQLCOMMAND As SqlDataAdapter
        Dim MYQUERY As String = "SELECT  ACC1,ACC2,ACC3,ACC4,ACC5,ACC6,ACC7,ACC8,ACC9,ACC10,ACC11,ACC12 FROM ACCOUNTSTREE WHERE ACC2 = @ACC2"
        Dim CN As SqlConnection = New SqlConnection(constring)

        Dim SubCats As DataSet = New DataSet()
        MySQLCOMMAND = New SqlDataAdapter(MYQUERY, CN)
        MySQLCOMMAND.SelectCommand.Parameters.Add("@ACC2", SqlDbType.NVarChar).Value = TreeView1.SelectedNode.Text
        SubCats.Clear()
        MySQLCOMMAND.Fill(SubCats)
        If SubCats.Tables(0).Rows.Count > 0 Then
            ' The position is ACC1 minus one, so ACC1 "7" goes to index 6; this lands on that row
            ' only while ACC1 values run 1, 2, 3 in load order.
            BS.Position = CInt(Val(SubCats.Tables(0).Rows(0).Item(0)) - 1)
        End If
        MySQLCOMMAND.Dispose()
        CN.Close()

    End Sub
End Class
