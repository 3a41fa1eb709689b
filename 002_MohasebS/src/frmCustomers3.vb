' Edits the SALESEMPLOYEES table: the Load handler fills the form's dataset ds, binds it through
' BS to the list, and RecordCount copies the row at BS.Position into TEXT1–TEXT6 and updates the
' navigation buttons and label. Add clears the fields and proposes the next SEMP1, Save checks
' SEMP2 for a duplicate and then inserts, Edit updates by SEMP1, and Delete calls MYDELETERECORD.
' After each write that succeeds, the Load handler runs again to reload ds, and the position is
' then restored. Print shows a report filtered to one SEMP2 or showing every row. Most steps run
' under On Error Resume Next, so a failing statement is skipped and the next one runs.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Public Class frmCustomers3

	Private WithEvents BS As New BindingSource
	''' <summary>
	''' Set by SAVERECORD and UPDATERECORD from Err.Number after their command runs; the Save and
	''' Edit handlers read it to skip the reload when the write raised an error.
	''' </summary>
	Private writeFailed As Boolean
	''' <summary>
	''' Each print replaces the report object with a new one, so an open viewer keeps its own. Each
	''' print sets RecordSelectionFormula again, so no earlier filter carries over.
	''' </summary>
	Dim rpt As rptCustomers7 = New rptCustomers7

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' Also called after delete, save and edit to reload ds, so the list, the counts and ComboBox2
	''' reflect the database again.
	''' </summary>
	Private Sub frmCustomers3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		On Error Resume Next
		SqlConnection1.ConnectionString = constring
		' Constraints are turned off while the table is cleared and filled, and turned back on
		' once BS is bound.
		ds.EnforceConstraints = False
		SqlConnection1.Open()
		Dim sql As String = "SELECT * FROM SALESEMPLOYEES ORDER BY SEMP1"
		SqlDataAdapter1 = New SqlClient.SqlDataAdapter(sql, SqlConnection1)
		ds.Clear()
		SqlDataAdapter1.Fill(ds, "SALESEMPLOYEES")
		BS.DataSource = ds
		BS.DataMember = "SALESEMPLOYEES"
		ds.EnforceConstraints = True
		LISTBOX.DataSource = BS
		LISTBOX.DisplayMember = "SEMP2"
		SqlDataAdapter1.Dispose()
		SqlConnection1.Close()
		SHOWBUTTON()
		RecordCount()
		FILLCOMBOBOX("SALESEMPLOYEES", "SEMP2", ComboBox2)
	End Sub

	''' <summary>
	''' Fires whenever BS moves, including when the bound list changes selection, so the label,
	''' buttons and fields stay in step; the navigation buttons call RecordCount again themselves.
	''' </summary>
	Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
		On Error Resume Next
		Call Me.RecordCount()
	End Sub
	''' <summary>
	''' The label shows a 1-based position: Position 0 of 5 rows gives "1 من 5", First/Previous
	''' disabled and Next/Last enabled. An empty table gives Position -1 and "0 من 0", and all four
	''' buttons are disabled because -1 &lt; -1 is false.
	''' </summary>
	Private Sub RecordCount()
		On Error Resume Next
		Dim boolFirst As Boolean = False
		Dim boolLast As Boolean = False
		Dim intCount As Integer = BS.Count
		Dim intPosition As Integer = BS.Position + 1
		RECORDSLABEL.Text = intPosition.ToString & " من " & intCount.ToString
		If BS.Position > 0 Then
			boolFirst = True
		End If
		If BS.Position < ds.Tables("SALESEMPLOYEES").Rows.Count - 1 Then
			boolLast = True
		End If
		FIRSTBUTTON.Enabled = boolFirst
		PREVIOUSBUTTON.Enabled = boolFirst
		NEXTBUTTON.Enabled = boolLast
		LASTBUTTON.Enabled = boolLast
		Call DISPLAYRECORD()
	End Sub

	Private Sub SHOWBUTTON()
		On Error Resume Next
		SAVEBUTTON.Enabled = BUTTON1
		EDITBUTTON.Enabled = BUTTON2
		DELETEBUTTON.Enabled = BUTTON3

	End Sub


	''' <summary>
	''' Enter in these boxes sends a Tab, so focus moves to the next control in tab order.
	''' </summary>
	Private Sub TEXT2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT2.KeyDown, TEXT6.KeyDown, TEXT5.KeyDown, TEXT4.KeyDown, TEXT3.KeyDown
		On Error Resume Next
		Select Case e.KeyCode
			Case Keys.Enter
				SendKeys.SendWait("{TAB}")
		End Select
	End Sub

	Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
		On Error Resume Next
		CLEARDATA()
		MAXRECORD()
		TEXT2.Focus()
	End Sub
	''' <summary>
	''' Walks only the form's direct child controls, so text boxes inside containers keep their
	''' text.
	''' </summary>
	Private Sub CLEARDATA()
		On Error Resume Next
		Dim CON As Control
		Dim CONTROLS As IEnumerator = Me.Controls.GetEnumerator
		While CONTROLS.MoveNext
			CON = CONTROLS.Current
			If TypeOf CON Is TextBox Or TypeOf CON Is ComboBox Then
				CON.Text = ""
			End If
		End While
		If TypeOf CONTROLS Is IDisposable Then
			CType(CONTROLS, IDisposable).Dispose()
		End If
	End Sub
	''' <summary>
	''' Suggests a key for a new row by putting MAX(SEMP1) + 1 into TEXT1, e.g. 17 gives 18. On an
	''' empty table ExecuteScalar returns DBNull, the assignment raises an error that is skipped,
	''' MAXCODE stays 0, and TEXT1 becomes 1.
	''' </summary>
	Private Sub MAXRECORD()
		On Error Resume Next

		Dim sql As String = "SELECT MAX(SEMP1) FROM SALESEMPLOYEES"
		Dim ADD As New SqlCommand
		With ADD
			.CommandType = CommandType.Text
			.Connection = SqlConnection1
		End With

		' The shared connection is closed first when open, so Open always starts from the closed
		' state.
		If SqlConnection1.State = ConnectionState.Open Then
			SqlConnection1.Close()
		End If
		SqlConnection1.Open()

		ADD.CommandText = sql
		Dim MAXCODE As Integer
		MAXCODE = ADD.ExecuteScalar
		Me.TEXT1.Text = Val(MAXCODE) + 1
		SqlConnection1.Close()
	End Sub

	Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
		' MYDELETERECORD receives BS along with the key column and TEXT1; the Load call after it
		' rebuilds ds and the list.
		MYDELETERECORD("SALESEMPLOYEES", "SEMP1", TEXT1, BS, True)
		Call frmCustomers3_Load(sender, e)
	End Sub

	Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
		On Error Resume Next
		Dim frmprt As frmPrint = New frmPrint()
		rpt = New rptCustomers7
		On Error Resume Next
		If RadioButton1.Checked = True Then
			If Len(Me.ComboBox2.Text) = 0 Then
				MessageBox.Show("من فضلك ادخل اسم المندوب  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
				Me.ComboBox2.Focus()
				Exit Sub
			Else
				Call GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
				' Single quotes in the name are doubled so the name stays one quoted string inside
				' the selection formula.
				rpt.RecordSelectionFormula = "{SALESEMPLOYEES.SEMP2} ='" & Replace(ComboBox2.Text, "'", "''") & "'"
				frmprt.CrystalReportViewer1.ReportSource = rpt
				frmprt.CrystalReportViewer1.Zoom(90)
				frmprt.CrystalReportViewer1.RefreshReport()
				frmprt.Show()
			End If
		Else
			If RadioButton2.Checked = True Then

				Call GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
				' An empty formula puts no filter on the report, so every row is shown; when
				' neither radio button is checked, nothing is printed.
				rpt.RecordSelectionFormula = ""
				frmprt.CrystalReportViewer1.ReportSource = rpt
				frmprt.CrystalReportViewer1.Zoom(90)
				frmprt.CrystalReportViewer1.RefreshReport()
				frmprt.Show()
			End If
		End If
	End Sub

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

	Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
		On Error Resume Next
		BS.CancelEdit()
		RecordCount()
	End Sub
	''' <summary>
	''' Row count before the insert, used to move to the end of the reloaded list.
	''' </summary>
	Dim ab As Integer
	Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
		On Error Resume Next
		ab = BS.Count
		' A True result means an existing row already has this SEMP2, so nothing is inserted.
		If SEARCHUSERS() Then Exit Sub
		Call SAVERECORD()
		If writeFailed Then Exit Sub
		Call frmCustomers3_Load(sender, e)
		' BindingSource keeps Position within the rows, so Count + 1 lands on the last row in
		' SEMP1 order; with 5 rows before, the 6-row list goes to index 5.
		BS.Position = ab + 1
		RecordCount()
	End Sub
	''' <summary>
	''' Sends all six fields trimmed and typed as NVarChar.
	''' </summary>
	Private Sub SAVERECORD()
		On Error Resume Next
		Dim sql As String = "INSERT INTO SALESEMPLOYEES(SEMP1, SEMP2, SEMP3, SEMP4, SEMP5, SEMP6) " & _
																					 "VALUES     (@SEMP1, @SEMP2, @SEMP3, @SEMP4, @SEMP5, @SEMP6)"
		Dim add As New SqlCommand
		With add
			.CommandType = CommandType.Text
			.Connection = SqlConnection1
			'Add the parameters for the INSERT SQL statement
			.Parameters.Add("@SEMP1", SqlDbType.NVarChar).Value = Me.TEXT1.Text.Trim
			.Parameters.Add("@SEMP2", SqlDbType.NVarChar).Value = Me.TEXT2.Text.Trim
			.Parameters.Add("@SEMP3", SqlDbType.NVarChar).Value = Me.TEXT3.Text.Trim
			.Parameters.Add("@SEMP4", SqlDbType.NVarChar).Value = Me.TEXT4.Text.Trim
			.Parameters.Add("@SEMP5", SqlDbType.NVarChar).Value = Me.TEXT5.Text.Trim
			.Parameters.Add("@SEMP6", SqlDbType.NVarChar).Value = Me.TEXT6.Text.Trim
			.CommandText = sql
		End With

		If SqlConnection1.State = ConnectionState.Open Then
			SqlConnection1.Close()
		End If
		SqlConnection1.Open()
		add.ExecuteNonQuery()
		' Because errors are skipped, Err.Number is the only sign that Open or ExecuteNonQuery
		' failed.
		writeFailed = (Err.Number <> 0)
		If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
		SqlConnection1.Close()
	End Sub
	''' <summary>
	''' Uses its own local connection and dataset, which hide the form's fields of the same names,
	''' so the form's ds and binding stay untouched. The result stays False when no row matches.
	''' </summary>
	Private Function SEARCHUSERS() As Boolean
		On Error Resume Next
		Dim SqlConnection1 As New SqlClient.SqlConnection(constring)
		Dim FOUND As Object
		Dim sql As String = "SELECT SEMP2  FROM SALESEMPLOYEES  " & _
		"WHERE (SALESEMPLOYEES.SEMP2)=@SEMP2"
		Dim ds As New DataSet
		Dim SqlDataAdapter1 As New SqlClient.SqlDataAdapter(sql, SqlConnection1)
		SqlDataAdapter1.SelectCommand.Parameters.AddWithValue("@SEMP2", TEXT2.Text)
		ds.Clear()
		SqlDataAdapter1.Fill(ds, "SALESEMPLOYEES")
		If ds.Tables(0).Rows.Count < 1 Then
		Else
			MessageBox.Show("تم تسجيل بيانات المستخدم سابقاً", "تكرار بيانات مستخدم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
			TEXT2.Focus()
			FOUND = True
			SEARCHUSERS = True
			Exit Function
		End If
		SqlDataAdapter1.Dispose()
		SqlConnection1.Close()
	End Function


	''' <summary>
	''' Indexes the table's Rows by BS.Position, which matches the bound rows only while BS adds no
	''' sort or filter. At Position -1 each line raises an error that is skipped, and the boxes keep
	''' their old text.
	''' </summary>
	Private Sub DISPLAYRECORD()
		On Error Resume Next

		With Me
			.TEXT1.Text = ds.Tables("SALESEMPLOYEES").Rows(BS.Position)("SEMP1").ToString
			.TEXT2.Text = ds.Tables("SALESEMPLOYEES").Rows(BS.Position)("SEMP2").ToString
			.TEXT3.Text = ds.Tables("SALESEMPLOYEES").Rows(BS.Position)("SEMP3").ToString
			.TEXT4.Text = ds.Tables("SALESEMPLOYEES").Rows(BS.Position)("SEMP4").ToString
			.TEXT5.Text = ds.Tables("SALESEMPLOYEES").Rows(BS.Position)("SEMP5").ToString
			.TEXT6.Text = ds.Tables("SALESEMPLOYEES").Rows(BS.Position)("SEMP6").ToString

		End With
	End Sub
	''' <summary>
	''' Position before the edit; rows reload ordered by SEMP1, which the update leaves unchanged,
	''' so the same index shows the edited row again.
	''' </summary>
	Dim ac As Integer
	Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
		On Error Resume Next
		ac = BS.Position
		Call UPDATERECORD()
		If writeFailed Then Exit Sub
		Call frmCustomers3_Load(sender, e)
		BS.Position = ac
		RecordCount()
	End Sub
	Private Sub UPDATERECORD()
		On Error Resume Next
		' TEXT1 is used only in the WHERE clause, so SEMP1 itself is never changed by an edit.
		Dim sql As String = " Update SALESEMPLOYEES SET " & _
												 " SEMP2 = @SEMP2," & _
												 " SEMP3 = @SEMP3," & _
												 " SEMP4 = @SEMP4," & _
												 " SEMP5 = @SEMP5," & _
												 " SEMP6 = @SEMP6" & _
												 " WHERE SEMP1 = @SEMP1"
		Dim UPDATE As New SqlCommand
		UPDATE.CommandType = CommandType.Text
		UPDATE.Connection = SqlConnection1
		With UPDATE
			.CommandType = CommandType.Text
			.Connection = SqlConnection1
			.Parameters.Add("@SEMP1", SqlDbType.NVarChar).Value = Me.TEXT1.Text.Trim
			.Parameters.Add("@SEMP2", SqlDbType.NVarChar).Value = Me.TEXT2.Text.Trim
			.Parameters.Add("@SEMP3", SqlDbType.NVarChar).Value = Me.TEXT3.Text.Trim
			.Parameters.Add("@SEMP4", SqlDbType.NVarChar).Value = Me.TEXT4.Text.Trim
			.Parameters.Add("@SEMP5", SqlDbType.NVarChar).Value = Me.TEXT5.Text.Trim
			.Parameters.Add("@SEMP6", SqlDbType.NVarChar).Value = Me.TEXT6.Text.Trim
			.CommandText = sql
		End With

		If SqlConnection1.State = ConnectionState.Open Then
			SqlConnection1.Close()
		End If
		SqlConnection1.Open()

		UPDATE.ExecuteNonQuery()
		writeFailed = (Err.Number <> 0)
		If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
		SqlConnection1.Close()
	End Sub

	Private Sub LISTBOX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LISTBOX.Click
		On Error Resume Next
		' The list is bound to BS, so its selected index is the same as the BS position.
		BS.Position = LISTBOX.SelectedIndex
		DISPLAYRECORD()
	End Sub

	Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
		On Error Resume Next
		' The name box is used only when printing a single SEMP2, so it is enabled only for that
		' choice.
		ComboBox2.Enabled = True
	End Sub

	Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
		On Error Resume Next
		ComboBox2.Enabled = False
	End Sub
End Class
