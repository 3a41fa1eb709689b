' Keeps a TELEPHONE table of contacts on one form. On load it fills a DataSet, binds it through BS
' to the list box, and fills the list view and tree view from the same table. Navigation buttons
' and selections in the list box, list view or tree view all move BS.Position. RecordCount then
' refreshes the position label, the navigation buttons and, through DISPLAYRECORD, the input
' boxes. Add, save, edit and delete write straight to the database with their own commands, then
' rerun the load routine, so the DataSet is rebuilt after a successful write rather than edited in
' place. Every method except DELETEBUTTON_Click runs under On Error Resume Next, so failures are
' silent unless a method checks Err itself.
Imports System.Data.SqlClient
Imports System.IO

Public Class frmCall1
    ''' <summary>
    ''' Shared cursor over the TELEPHONE table; its position picks the row that DISPLAYRECORD copies
    ''' into the input boxes.
    ''' </summary>
    WithEvents BS As New BindingSource
    ''' <summary>
    ''' Row count saved by SAVEBUTTON_Click before the insert, used to choose the position after the
    ''' reload.
    ''' </summary>
    Dim w As Integer
    ''' <summary>
    ''' Position saved by EDITBUTTON_Click so the same row can be selected again after the reload.
    ''' </summary>
    Dim x As Integer
    ''' <summary>
    ''' Set by SAVERECORD and UPDATERECORD from Err.Number; the button handlers skip the reload when
    ''' it is True.
    ''' </summary>
    Private writeFailed As Boolean

#Region " FORM LOAD AND DATA BINDING "

    ''' <summary>
    ''' Also used as the refresh routine after save, edit, delete and new file, so it must rebuild
    ''' everything from the database each time.
    ''' </summary>
    Private Sub frmCall1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Set every time because Button2_Click disposes SqlConnection1 before calling this routine
        ' again.
        SqlConnection1.ConnectionString = constring
        Dim SQL As String
        ' Column query for the list view; the Arabic aliases become the column headers.
        Dim sqlcom As String = "SELECT  TEL6 AS [البيان],TEL5 AS [الوظيفه],TEL4 AS [التليفون],TEL3 AS [العنوان],TEL2 AS [الاسم], TEL1 AS [مسلسل]  FROM TELEPHONE "

        ds.EnforceConstraints = False

        SqlConnection1.Open()

        ' Ordering by TEL1 fixes the row order that BS, the list box and DISPLAYRECORD share.
        SQL = "SELECT * FROM TELEPHONE ORDER BY TEL1"
        SqlDataAdapter1 = New SqlDataAdapter(SQL, SqlConnection1)
        ' A new DataSet replaces the old one, so every binding is reattached below.
        ds = New DataSet
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "TELEPHONE")

        BS.DataSource = ds
        BS.DataMember = "TELEPHONE"
        ds.EnforceConstraints = True
        LISTBOX.DataSource = BS
        LISTBOX.DisplayMember = "TEL2"

        SqlDataAdapter1.Dispose()

        SqlConnection1.Close()

        ' SET THE SECURITY LEVEL

        SHOWBUTTON()

        ' Fills ComboBox1 with values taken from the TEL5 column.
        FILLCOMBOBOX("TELEPHONE", "TEL5", ComboBox1)


        RecordCount()

        FORMATLISTVIEW()
        DISPLAYLISTVIEW(sqlcom)
        DISPLAYTREEVIEW()

        ' Switches keyboard input to the second installed language, index 1; with only one
        ' language installed the error is ignored.
        InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages.Item(1)

    End Sub

#End Region

#Region " RECORD COUNT AND DISPLAY "

    ''' <summary>
    ''' Any position change, however it was made, refreshes the label, the buttons and the input
    ''' boxes.
    ''' </summary>
    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    ''' <summary>
    ''' Shows a one-based position. Example with 5 rows: position 0 shows "1 من 5", disables First
    ''' and Previous, and enables Next and Last; position 4 disables Next and Last instead.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim firstBool As Boolean = False
        Dim intRecordPosition As Integer
        Dim lastBool As Boolean = False
        Dim intRecordCount As Integer

        intRecordCount = BS.Count
        intRecordPosition = BS.Position + 1 'VB.NET starts to count from 0
        RECORDSLABEL.Text = intRecordPosition.ToString & " من " & intRecordCount.ToString

        If BS.Position > 0 Then
            firstBool = True
        End If

        ' Compares against the DataSet row count rather than BS.Count; the two match because BS
        ' has no filter.
        If BS.Position < (ds.Tables("TELEPHONE").Rows.Count - 1) Then
            lastBool = True
        End If

        FIRSTBUTTON.Enabled = firstBool
        PREVIOUSBUTTON.Enabled = firstBool
        NEXTBUTTON.Enabled = lastBool
        LASTBUTTON.Enabled = lastBool

        DISPLAYRECORD()
    End Sub

#End Region

#Region " SHOW OR HIDE BUTTONS "

    ''' <summary>
    ''' Copies BUTTON1 to BUTTON4 onto the save, edit, delete and users buttons, so those values
    ''' decide what this user may do.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
        USERSBUTTON.Enabled = BUTTON4
    End Sub

#End Region

#Region " KEY DOWN EVENT PROCEDURES "

    ''' <summary>
    ''' Key code 13 is Enter; sending a Tab makes Enter move focus to the next field.
    ''' </summary>
    Private Sub TEXT2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT2.KeyDown, TEXT3.KeyDown, TEXT4.KeyDown, TEXT5.KeyDown, ComboBox1.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case 13
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub


#End Region

#Region " ADDBUTTON "

    ''' <summary>
    ''' Starts a new entry: empty fields plus a proposed serial number in TEXT1. Nothing is written
    ''' until SAVEBUTTON is pressed.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        CLEARDATA()
        MAXRECORD()
        TEXT2.Focus()
    End Sub

    Private Sub CLEARDATA()
        On Error Resume Next
        Dim ctl As Control
        ' Only clears direct children of the form, so boxes placed inside containers keep their
        ' text.
        For Each ctl In Me.Controls
            If TypeOf ctl Is TextBox Or TypeOf ctl Is ComboBox Then ctl.Text = ""
        Next ctl
    End Sub

    ''' <summary>
    ''' Proposes the next serial as the current maximum plus one. Example: a max of 41 gives 42. On
    ''' an empty table the NULL result fails to convert, the error is skipped, x stays 0 and TEXT1
    ''' becomes 1.
    ''' </summary>
    Private Sub MAXRECORD()
        On Error Resume Next
        Dim mycom As SqlCommand
        Dim Y As String = "SELECT MAX(TEL1) FROM TELEPHONE"
        mycom = New SqlCommand
        ' Local variable; it hides the form field x inside this method.
        Dim x As Integer

        With mycom
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' The connection is closed first because Open on an already open connection throws.
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SqlConnection1.Open()
            .CommandText = Y
            x = .ExecuteScalar()
        End With
        TEXT1.Text = Val(x) + 1
        SqlConnection1.Close()
    End Sub
#End Region

#Region " DELETEBUTTON "

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        ' Deletes by the TEL1 value in TEXT1. The reload that follows rebuilds the DataSet, the
        ' lists and the tree.
        MYDELETERECORD("TELEPHONE", "TEL1", TEXT1, BS, True) 'DELETE RECORD FROM DATABASE
        frmCall1_Load(sender, e)
    End Sub

#End Region

#Region " FIRST PREICVOUS NEXT LAST CANCEL BUTTONs"

    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        BS.Position = 0
        RecordCount()
    End Sub

    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        ' Moving before the first row is harmless because the buttons are disabled there and
        ' errors are ignored.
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
        ' Drops pending edits to the bound row; RecordCount then refills the boxes from the
        ' DataSet.
        BS.CancelEdit()
        RecordCount()
    End Sub

#End Region

#Region " SAVEBUTTON "

    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        ' Taken before the insert; the new row count will be w + 1.
        w = BS.Count ' HOT FIX MAXRECORDS

        ' Stops when the name in TEXT2 already exists, so no two contacts share a name.
        If SEARCHUSERS() Then Exit Sub 'RUN SEARCH
        SAVERECORD() 'COMMIT SAVE 
        ' On a failed insert the fields keep the user's input because no reload happens.
        If writeFailed Then Exit Sub
        frmCall1_Load(sender, e)
        ' Sets the position past the old count, aiming at the end of the reloaded list where a new
        ' highest serial sorts.
        BS.Position = w + 1 ' NAVIGATE TO NEW RECORD

        RecordCount()
    End Sub

    ''' <summary>
    ''' Inserts the six fields as typed, trimmed, with TEL1 taken from TEXT1 as MAXRECORD proposed
    ''' it.
    ''' </summary>
    Private Sub SAVERECORD()
        On Error Resume Next
        Dim mycom As SqlCommand
        Dim SQLINSERTCOMMAND As String

        SQLINSERTCOMMAND = "INSERT INTO TELEPHONE(TEL1, TEL2, TEL3, TEL4, TEL5, TEL6) VALUES " & _
              "    (@TEL1, @TEL2, @TEL3, @TEL4, @TEL5, @TEL6)"

        mycom = New SqlCommand
        With mycom
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@TEL1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@TEL2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@TEL3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@TEL4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@TEL5", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@TEL6", SqlDbType.NVarChar).Value = TEXT5.Text.Trim

            .CommandText = SQLINSERTCOMMAND
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        mycom.ExecuteNonQuery()
        ' This works only because On Error Resume Next leaves the error from ExecuteNonQuery in
        ' Err; the Open above could also set it.
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Returns True and warns when a row with the same TEL2 already exists; otherwise the function
    ''' ends with its default value, False.
    ''' </summary>
    Private Function SEARCHUSERS() As Boolean
        On Error Resume Next
        Dim mycon As SqlConnection
        mycon = New SqlConnection(constring)
        Dim sqlstring As String
        Dim myad As SqlDataAdapter
        Dim myds As DataSet
        Dim Y As Object
        sqlstring = "SELECT TEL2  FROM TELEPHONE " & _
        " WHERE (TELEPHONE.TEL2)=@TEL2"


        myds = New DataSet
        myad = New SqlDataAdapter(sqlstring, mycon)
        ' Compares the untrimmed TEXT2, while SAVERECORD stores the trimmed text.
        myad.SelectCommand.Parameters.Add("@TEL2", SqlDbType.NVarChar).Value = TEXT2.Text
        myds.Clear()
        myad.Fill(myds, "TELEPHONE")
        If myds.Tables(0).Rows.Count >= 1 Then

            MessageBox.Show("تم تسجيل بيانات المستخدم سابقاً", "تكرار بيانات مستخدم", MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            TEXT2.Focus()
            Y = True
            SEARCHUSERS = True
            Exit Function
        End If
        myad.Dispose()
        mycon.Close()
    End Function

#End Region

#Region " DISPLAY RECORD "

    ''' <summary>
    ''' Reads the DataSet row at BS.Position directly. This relies on BS being neither sorted nor
    ''' filtered, so that its positions equal the table's row indexes.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("TELEPHONE").Rows(BS.Position).Item("TEL1").ToString
            .TEXT2.Text = ds.Tables("TELEPHONE").Rows(BS.Position).Item("TEL2").ToString
            .TEXT3.Text = ds.Tables("TELEPHONE").Rows(BS.Position).Item("TEL3").ToString
            .TEXT4.Text = ds.Tables("TELEPHONE").Rows(BS.Position).Item("TEL4").ToString
            ' TEXT5 shows TEL6 and ComboBox1 shows TEL5, matching the parameter mapping used in
            ' SAVERECORD and UPDATERECORD.
            .TEXT5.Text = ds.Tables("TELEPHONE").Rows(BS.Position).Item("TEL6").ToString
            .ComboBox1.Text = ds.Tables("TELEPHONE").Rows(BS.Position).Item("TEL5").ToString
        End With
    End Sub

#End Region

#Region " UPDATERECORD "

    ''' <summary>
    ''' Updates the row, reloads, then returns to the saved position, since the reload rebuilds the
    ''' DataSet.
    ''' </summary>
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        x = BS.Position
        UPDATERECORD()
        If writeFailed Then Exit Sub
        frmCall1_Load(sender, e)
        BS.Position = x
        RecordCount()
    End Sub

    Private Sub UPDATERECORD()
        On Error Resume Next
        Dim mycom As SqlCommand
        Dim SQLUPDATECOMMAND As String
        ' TEL1 is only the key in WHERE; changing TEXT1 targets a different row instead of
        ' renumbering this one.
        SQLUPDATECOMMAND = " Update TELEPHONE SET  TEL2 = @TEL2, TEL3= @TEL3, TEL4 = @TEL4, TEL5 = @TEL5, TEL6 = @TEL6 WHERE TEL1 = @TEL1"

        mycom = New SqlCommand
        mycom.CommandType = CommandType.Text
        mycom.Connection = SqlConnection1
        With mycom
            .Parameters.Add("@TEL1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@TEL2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@TEL3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@TEL4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@TEL5", SqlDbType.NVarChar).Value = ComboBox1.Text.Trim
            .Parameters.Add("@TEL6", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
        End With
        mycom.CommandText = SQLUPDATECOMMAND

        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        mycom.ExecuteNonQuery()
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()
    End Sub

#End Region

#Region " LISTBOX CLICK EVENT "

    Private Sub LISTBOX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LISTBOX.Click
        On Error Resume Next
        ' The list box is bound to BS, so its index equals the BS position.
        BS.Position = LISTBOX.SelectedIndex
        DISPLAYRECORD()
    End Sub

#End Region

#Region "اتصال"

    Private Sub CALLBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CALLBUTTON.Click
        On Error Resume Next
        ' Asks the telephony API to dial the number held in TEXT4.
        tapiRequestMakeCall(TEXT4.Text, "Dialer", "", "")
    End Sub

    Private Sub INTERNETBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INTERNETBUTTON.Click
        On Error Resume Next
        Dim Suc As Integer
        Dim addr As String = InputBox("من فضلك ادخل عنوان الموقع على الانترنت", "الاتصال بالانترنت", "http://www.")
        If Len(addr) > 0 Then
            ' Opens the entered address with its default handler; show mode 1 opens a normal
            ' window.
            Suc = ShellExecute(0, Nothing, addr, Nothing, "C:\", 1)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub EMAILBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EMAILBUTTON.Click
        On Error Resume Next
        Dim Suc As Integer
        Dim addr As String
        addr = InputBox("من فضلك ادخل عنوان البريد الالكترونى ", "ارسال بريد الكترونى", "")
        If Len(addr) > 0 Then
            ' The mailto: prefix makes the default mail program open a message to the address.
            Suc = ShellExecute(0, Nothing, "mailto:" & addr, vbNullString, "C:\", 1)
        Else
            Exit Sub
        End If
    End Sub

#End Region

#Region "TREEVIEW"

    Private Sub DISPLAYTREEVIEW()
        On Error Resume Next
        TreeView1.Nodes.Clear()
        ' Marks the DataSet unchanged, so later reloads start from rows that are not flagged as
        ' edited.
        ds.AcceptChanges()
        Dim i As Integer
        For i = 0 To ds.Tables("TELEPHONE").Rows.Count - 1
            ' Takes the second and fourth columns of the SELECT * result by position; node i and
            ' its child match row i.
            TreeView1.Nodes.Add(ds.Tables("TELEPHONE").Rows(i).Item(1).ToString)
            TreeView1.Nodes(i).Nodes.Add(ds.Tables("TELEPHONE").Rows(i).Item(3).ToString)
        Next
    End Sub

#End Region

#Region "LISTVIEW"

    ''' <summary>
    ''' Builds one column per field, then one item per row: field 0 becomes the item text and the
    ''' others become subitems.
    ''' </summary>
    Private Sub DISPLAYLISTVIEW(ByVal SQL As String)
        On Error Resume Next
        Dim mycon As New SqlConnection
        Dim mycom As New SqlCommand
        Dim myitems As ListViewItem
        Dim i As Integer

        mycon.ConnectionString = constring
        mycon.Open()

        mycom.Connection = mycon
        mycom.CommandType = CommandType.Text
        mycom.CommandText = SQL
        Dim dr As SqlDataReader = mycom.ExecuteReader()

        ListView1.Clear()
        For i = 0 To dr.FieldCount - 1
            ListView1.Columns.Add(dr.GetName(i), 200, HorizontalAlignment.Center)
        Next

        While dr.Read
            myitems = New ListViewItem
            myitems.Text = dr(0)

            For i = 1 To dr.FieldCount - 1
                ' NULL fields are skipped rather than added as blank subitems.
                If (IsDBNull(dr(i)) = False) Then
                    myitems.SubItems.Add(CStr(dr(i)))
                End If
            Next
            ListView1.Items.Add(myitems)
        End While

        mycon.Close()
    End Sub

    ''' <summary>
    ''' Builds only the column headers; DISPLAYLISTVIEW clears the list and builds them again.
    ''' </summary>
    Private Sub FORMATLISTVIEW()
        On Error Resume Next
        Dim sqlstring As String = "SELECT  TEL6 AS [البيان],TEL5 AS [الوظيفه],TEL4 AS [التليفون],TEL3 AS [العنوان],TEL2 AS [الاسم], TEL1 AS [مسلسل]  FROM TELEPHONE "
        Dim mycon As New SqlConnection
        Dim mycom As New SqlCommand
        Dim i As Integer
        mycon.ConnectionString = constring
        mycon.Open()

        mycom.Connection = mycon
        mycom.CommandType = CommandType.Text
        mycom.CommandText = sqlstring
        Dim dr As SqlDataReader = mycom.ExecuteReader()

        ListView1.Clear()
        For i = 0 To dr.FieldCount - 1
            ListView1.Columns.Add(dr.GetName(i), 200, HorizontalAlignment.Center)
        Next
        mycon.Close()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        On Error Resume Next
        Dim mysql As String
        Dim mycon As SqlConnection
        Dim myds As DataSet
        Dim myad As SqlDataAdapter

        ' Looks up the row whose TEL2 equals the selected node's text; a child node whose text
        ' matches no TEL2 finds nothing.
        mysql = "SELECT  TEL1,TEL2,TEL3,TEL4,TEL5,TEL6  FROM TELEPHONE" _
            & " WHERE TEL2 = @TEL2"
        mycon = New SqlConnection(constring)
        myds = New DataSet
        myad = New SqlDataAdapter(mysql, mycon)
        myad.SelectCommand.Parameters.Add("@TEL2", SqlDbType.NVarChar).Value = TreeView1.SelectedNode.Text

        myds.Clear()
        myad.Fill(myds)

        If myds.Tables(0).Rows.Count > 0 Then
            ' The position is the one of the row with that TEL1.
            BS.Position = BS.Find("TEL1", myds.Tables(0).Rows(0).Item(0))
        End If

        myad.Dispose()
        mycon.Close()

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        On Error Resume Next
        ' Uses the list view row index directly as the BS position.
        BS.Position = Val(ListView1.SelectedIndices(0).ToString)
    End Sub

#End Region

#Region " FILE MENU "

    ''' <summary>
    ''' Backs up the database into a BACKUPAQSA folder under the program folder. The file name
    ''' carries the day, month, year, 12-hour time and AM/PM; WITH INIT overwrites any backup sets
    ''' already in that file.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BACKUPBUTTON.Click
        On Error Resume Next
        Dim mycon As New SqlConnection(constring)
        Dim mycom As New SqlCommand
        Dim mynow As String

        With mycom
            .CommandType = CommandType.Text
            .Connection = mycon
            If mycon.State = ConnectionState.Open Then mycon.Close()
            mycon.Open()
            .CommandText = "backup database AQSA to disk=@PATHFILE with init"
            mynow = Format(Now(), "dd-MM-yyyy-hh-mm-tt")
            ' Creating the folder first lets the backup write there; CreateDirectory does nothing
            ' if the folder exists.
            Directory.CreateDirectory(Application.StartupPath & "\BACKUPAQSA")
            .Parameters.Add("@PATHFILE", SqlDbType.NVarChar, 255).Value = Application.StartupPath & "\BACKUPAQSA\AQSA" & mynow & ".dmp"
            .ExecuteNonQuery()
        End With
        mycon.Dispose()
    End Sub

    ''' <summary>
    ''' Removes every row of the named table; the table name is joined into the SQL text.
    ''' </summary>
    Private Sub NEWFILE(ByVal TABLE As String)
        On Error Resume Next
        Dim mycon As New SqlConnection(constring)
        Dim mycom As New SqlCommand
        Dim sqlstring As String

        With mycom
            .CommandType = CommandType.Text
            .Connection = mycon
            If mycon.State = ConnectionState.Open Then mycon.Close()
            mycon.Open()
            sqlstring = "DELETE  FROM " & TABLE
            .CommandText = sqlstring
            .ExecuteNonQuery()
            mycon.Close()
        End With
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEWFILEBUTTON.Click
        On Error Resume Next
        Dim result As Integer
        result = _
                MessageBox.Show("سيتم انشاء نسخه احتياطية من قاعدة البيانات الحالية" & vbCrLf & vbCrLf & _
                "و مسح جميع بيانات الجداول الموجودة بالقاعده موافق؟" _
                , "ملف جديد", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
        ' The backup runs before the answer is checked, so it happens whichever button was chosen.
        Button3_Click(sender, e)

        If result = DialogResult.Yes Then
            Me.Cursor = Cursors.WaitCursor
            NEWFILE("TELEPHONE")
            Dim frmuser As New frmUsers
            frmuser.Show()
            ' The reload below sets the connection string again before the connection is reopened.
            SqlConnection1.Dispose()
            frmCall1_Load(sender, e)

            Me.Cursor = Cursors.Default
        Else
            MessageBox.Show("تم ايقاف العملية ", "ملف جديد", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        On Error Resume Next
        ' Hides this form and shows the one opened from the print button; this form is not closed.
        Me.Hide()
        Dim frmcalls As New frmCall2
        frmcalls.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USERSBUTTON.Click
        On Error Resume Next
        Me.Hide()
        Dim frmuser As New frmUsers
        frmuser.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMPANYBUTTON.Click
        On Error Resume Next
        Me.Hide()
        Dim frmcompa As New frmCompany
        frmcompa.Show()
    End Sub

#End Region
End Class
