' Runs the supplier maintenance screen: the whole SUPPLIERS table is loaded into ds and exposed
' through the binding source BS, which feeds the list box, while the text boxes are filled by hand
' from the current row. Navigation moves BS.Position, and RecordCount then refreshes the counter,
' the navigation buttons and the displayed fields. Save inserts a row after a duplicate-name
' check, and Edit updates the row keyed by TEXT1. Each write opens and closes SqlConnection1
' itself and reports failure through writeFailed. After a save or edit that does not fail, and
' after any delete, the form reloads by calling its own Load handler.
Imports System.Data.SqlClient

Public Class frmSupplies1
    ''' <summary>
    ''' WithEvents is needed so BS_PositionChanged can handle the binding source's position changes.
    ''' </summary>
    Dim WithEvents BS As New BindingSource
    Dim rpt As New rptSupplies24
    ''' <summary>
    ''' Set by SAVERECORD and UPDATERECORD and read by the Save and Edit handlers to decide whether
    ''' to reload.
    ''' </summary>
    Dim writeFailed As Boolean
    ''' <summary>
    ''' Also called after writes, so it must work on an already-filled form; any failing line is
    ''' skipped because of On Error Resume Next.
    ''' </summary>
    Private Sub frmSupplies1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim sSql As String = "SELECT * FROM SUPPLIERS"
        SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter(sSql, SqlConnection1)
        ' Clearing first makes a repeated call replace the rows instead of appending a second copy
        ' of them.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "SUPPLIERS")
        BS.DataSource = ds
        BS.DataMember = "SUPPLIERS"
        ds.EnforceConstraints = True
        LISTBOX.DataSource = BS
        LISTBOX.DisplayMember = "SPLY2"

        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()

        ' RecordCount runs after binding so the counter and fields reflect the freshly loaded
        ' rows.
        SHOWBUTTON()
        RecordCount()
        FILLCOMBOBOX("SUPPLIERS", "SPLY2", ComboBox2)
    End Sub
    ''' <summary>
    ''' With 5 rows at position 0 the label reads "1 من 5", first/previous are disabled and
    ''' next/last are enabled; at position 4 it reads "5 من 5" with next/last disabled. With no
    ''' rows, Position is -1, giving "0 من 0" and all four disabled.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim i, Count As Integer
        Dim k, j As Boolean
        k = False : j = False
        Count = BS.Count
        i = BS.Position + 1
        RECORDSLABEL.Text = (i.ToString & " من " & Count.ToString)
        If BS.Position > 0 Then
            k = True
        End If
        ' The upper bound comes from the table's row count rather than BS.Count.
        If BS.Position < ds.Tables("SUPPLIERS").Rows.Count - 1 Then
            j = True
        End If
        FIRSTBUTTON.Enabled = k
        PREVIOUSBUTTON.Enabled = k
        NEXTBUTTON.Enabled = j
        LASTBUTTON.Enabled = j
        DISPLAYRECORD()

    End Sub
    ''' <summary>
    ''' Navigation handlers also call RecordCount directly, so a single move can refresh the screen
    ''' twice.
    ''' </summary>
    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    ''' <summary>
    ''' Only save, edit and delete are gated here; add, print and navigation are left as they are.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
    End Sub

    ''' <summary>
    ''' Pressing Enter in these fields moves focus to the next control, as Tab would.
    ''' </summary>
    Private Sub TEXT2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT6.KeyDown, TEXT5.KeyDown, TEXT4.KeyDown, TEXT3.KeyDown, TEXT9.KeyDown, TEXT8.KeyDown, TEXT7.KeyDown, TEXT2.KeyDown, ComboBox1.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub


    ''' <summary>
    ''' Nothing is written here; the cleared fields and the new number in TEXT1 only reach the
    ''' database when Save is pressed.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        Call CLEARDATA() ' SUB
        Call MAXRECORD()  ' SUB
        TEXT2.Focus()

    End Sub
    ''' <summary>
    ''' Me.Controls holds only the form's direct children, so boxes nested inside containers keep
    ''' their text.
    ''' </summary>
    Private Sub CLEARDATA()
        On Error Resume Next

        Dim C As Control
        For Each C In Me.Controls
            If TypeOf C Is TextBox Or TypeOf C Is ComboBox Then
                C.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' With a current maximum of 17, TEXT1 becomes 18. On an empty table ExecuteScalar returns
    ''' DBNull, the assignment to i fails and is skipped, and i stays 0, so TEXT1 becomes 1.
    ''' </summary>
    Private Sub MAXRECORD()
        On Error Resume Next
        Dim SQL As String
        SQL = "SELECT MAX(SPLY1) FROM SUPPLIERS"


        Dim CMD As New SqlCommand
        Dim i As Integer
        With CMD
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' Closing first lets the following Open succeed even if an earlier step left the
            ' connection open.
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SqlConnection1.Open()
            .CommandText = SQL
            i = .ExecuteScalar
        End With

        TEXT1.Text() = Val(i) + 1

        SqlConnection1.Close()

    End Sub
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("SUPPLIERS", "SPLY1", TEXT1, BS, True)
        ' The reload runs whatever the delete routine did, so the list always reflects the table
        ' afterwards.
        frmSupplies1_Load(sender, e)
    End Sub

    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        Dim X As New frmPrint
        ' A new report instance per click keeps the previous selection formula from carrying over.
        rpt = New rptSupplies24
        On Error Resume Next
        If RadioButton1.Checked = True Then
            If Len(ComboBox2.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل اسم المورد  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox2.Focus()
                Exit Sub
            End If
            Call GETSERVERNAMEANDDATABASENAME(rpt, "AQSA", "", "")
            ' Single quotes are doubled so a name such as O'Neil becomes 'O''Neil' and stays
            ' inside the formula's string literal.
            rpt.RecordSelectionFormula = "{SUPPLIERS.SPLY2} ='" & ComboBox2.Text.Replace("'", "''") & "'"
            X.CrystalReportViewer1.ReportSource = rpt
            X.CrystalReportViewer1.Zoom(70)
            X.CrystalReportViewer1.RefreshReport()
            X.Show()
        Else
            If RadioButton2.Checked Then
                Call GETSERVERNAMEANDDATABASENAME(rpt, "AQSA", "", "")
                ' An empty formula prints every supplier. If neither radio button is checked, the
                ' handler does nothing.
                rpt.RecordSelectionFormula = ""
                X.CrystalReportViewer1.ReportSource = rpt
                X.CrystalReportViewer1.Zoom(70)
                X.CrystalReportViewer1.RefreshReport()
                X.Show()
            End If
        End If
    End Sub

    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        BS.Position() = 0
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
        ' The fields are not bound to BS, so redisplaying from ds is what restores their text
        ' after the cancel.
        BS.CancelEdit()
        RecordCount()
    End Sub
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        Static X As Integer
        ' X receives the row count before the insert; the position set after the reload is derived
        ' from it.
        X = BS.Count
        ' A True result means the name already exists and a message was shown, so nothing is
        ' inserted.
        If SEARCHUSERS() Then Exit Sub
        Call SAVERECORD()
        ' Skipping the reload on failure keeps the typed values, which DISPLAYRECORD would
        ' otherwise overwrite.
        If writeFailed Then Exit Sub
        Call frmSupplies1_Load(sender, e)

        BS.Position = X + 1
        RecordCount()

    End Sub
    ''' <summary>
    ''' All ten values are sent trimmed as NVarChar. ComboBox1 feeds SPLY5, and TEXT5 to TEXT9 feed
    ''' SPLY6 to SPLY10.
    ''' </summary>
    Private Sub SAVERECORD()
        On Error Resume Next
        Dim SQL As String
        SQL = "INSERT INTO SUPPLIERS(SPLY1, SPLY2, SPLY3, SPLY4, SPLY5, SPLY6, SPLY7, SPLY8, SPLY9, SPLY10)" & _
            " VALUES     (@SPLY1, @SPLY2, @SPLY3, @SPLY4, @SPLY5, @SPLY6, @SPLY7, @SPLY8, @SPLY9, @SPLY10)"

        Dim CMD As New SqlCommand
        With CMD
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            .Parameters.Add("@SPLY1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@SPLY2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@SPLY3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@SPLY4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@SPLY5", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@SPLY6", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@SPLY7", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@SPLY8", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@SPLY9", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@SPLY10", SqlDbType.NVarChar).Value = TEXT9.Text.Trim


            .CommandText = SQL

        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()

        SqlConnection1.Open() : CMD.ExecuteNonQuery()
        ' Err keeps the number of any error raised since this routine's On Error line, so a failed
        ' Open or ExecuteNonQuery both set writeFailed.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MessageBox.Show(Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        SqlConnection1.Close()

    End Sub
    ''' <summary>
    ''' Returns True only when a row with exactly TEXT2's text exists; this query uses the untrimmed
    ''' text, while the insert stores it trimmed. Fill opens and closes cn on its own.
    ''' </summary>
    Private Function SEARCHUSERS() As Boolean
        On Error Resume Next
        '**** search if  record is present

        Dim cn As New SqlConnection(constring), sq As String = "SELECT SPLY2  FROM SUPPLIERS " & _
                                           " WHERE (SUPPLIERS.SPLY2)=@SPLY2",
                                             cmd As SqlDataAdapter, l As DataSet,
                                              finded

        l = New DataSet
        cmd = New SqlDataAdapter(sq, cn)
        cmd.SelectCommand.Parameters.Add("@SPLY2", SqlDbType.NVarChar).Value = TEXT2.Text
        l.Clear()
        cmd.Fill(l, "SUPPLIERS")
        If l.Tables(0).Rows.Count >= 1 Then
            MessageBox.Show("تم تسجيل بيانات االمورد سابقاً", "تكرار بيانات مورد", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            TEXT2.Focus()
            finded = True
            SEARCHUSERS = True
            Exit Function
        End If
        '' end search if  record is present
        cmd.Dispose()

        cn.Close()

    End Function
    ''' <summary>
    ''' Rows are indexed by BS.Position, which assumes BS lists rows in table order. At position -1
    ''' every line fails and is skipped, so the fields keep their old text.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("SUPPLIERS").Rows(BS.Position).Item("SPLY1").ToString
            .TEXT2.Text = ds.Tables("SUPPLIERS").Rows(BS.Position).Item("SPLY2").ToString
            .TEXT3.Text = ds.Tables("SUPPLIERS").Rows(BS.Position).Item("SPLY3").ToString
            .TEXT4.Text = ds.Tables("SUPPLIERS").Rows(BS.Position).Item("SPLY4").ToString
            .ComboBox1.Text = ds.Tables("SUPPLIERS").Rows(BS.Position).Item("SPLY5").ToString
            .TEXT5.Text = ds.Tables("SUPPLIERS").Rows(BS.Position).Item("SPLY6").ToString
            .TEXT6.Text = ds.Tables("SUPPLIERS").Rows(BS.Position).Item("SPLY7").ToString
            .TEXT7.Text = ds.Tables("SUPPLIERS").Rows(BS.Position).Item("SPLY8").ToString
            .TEXT8.Text = ds.Tables("SUPPLIERS").Rows(BS.Position).Item("SPLY9").ToString
            .TEXT9.Text = ds.Tables("SUPPLIERS").Rows(BS.Position).Item("SPLY10").ToString
        End With
    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Static Ps As Integer
        ' The position is restored after the reload so the edited supplier stays selected.
        Ps = BS.Position
        Call UPDATERECORD()
        If writeFailed Then Exit Sub
        Call frmSupplies1_Load(sender, e)
        BS.Position = Ps
        RecordCount()
    End Sub
    ''' <summary>
    ''' TEXT1 identifies the row through SPLY1 and the other nine columns are overwritten. If no row
    ''' matches, zero rows change and no error occurs, so writeFailed stays False.
    ''' </summary>
    Private Sub UPDATERECORD()
        On Error Resume Next
        Dim SQL As String
        SQL = " Update SUPPLIERS SET  SPLY2 = @SPLY2, SPLY3 = @SPLY3, SPLY4 = @SPLY4, SPLY5 = @SPLY5, SPLY6 = @SPLY6, " & _
            "SPLY7 = @SPLY7, SPLY8 = @SPLY8, SPLY9 = @SPLY9, SPLY10 = @SPLY10 WHERE SPLY1 = @SPLY1"

        Dim CMD As New SqlCommand
        CMD.CommandType = CommandType.Text
        CMD.Connection = SqlConnection1
        With CMD
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@SPLY1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@SPLY2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@SPLY3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@SPLY4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@SPLY5", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@SPLY6", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@SPLY7", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@SPLY8", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@SPLY9", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@SPLY10", SqlDbType.NVarChar).Value = TEXT9.Text.Trim

            .CommandText = SQL

        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        CMD.ExecuteNonQuery()
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MessageBox.Show(Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        SqlConnection1.Close()
    End Sub

    Private Sub LISTBOX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LISTBOX.Click
        On Error Resume Next
        ' The list is bound to BS, so its index equals the row position; with nothing selected it
        ' is -1.
        BS.Position = LISTBOX.SelectedIndex
        DISPLAYRECORD()
    End Sub

    ''' <summary>
    ''' The name box is usable only when printing a single supplier.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        On Error Resume Next
        ComboBox2.Enabled = True
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        On Error Resume Next
        ComboBox2.Enabled = False
    End Sub
End Class
