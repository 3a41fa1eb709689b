Imports System.Data.SqlClient

''' <summary>
''' A records screen over one table, in the way of the suppliers' screen (frmSupplies1): FIELDS(i)
''' shows column PREFIX(i + 1), PREFIX1 the code; the list shows LISTCOLUMN. The rows are held in the
''' screen's own data set, so a reload here leaves the shared ds of the other open screens alone. A
''' signed screen stores the user who saved a record in its third box from the end and the reviewer
''' and review date in the last two. The screens give their boxes with FIELDSBUILD and BUTTONSBUILD
''' and override the hooks where they differ.
''' </summary>
Public Class RECORDSSCREEN
    Inherits System.Windows.Forms.Form

    Dim WithEvents BS As New BindingSource
    Dim DSRECORDS As New DataSet
    Dim TABLE As String
    Dim PREFIX As String
    Dim LISTCOLUMN As String
    Dim SIGNED As Boolean
    Dim writeFailed As Boolean

    Friend FIELDS() As System.Windows.Forms.Control
    Friend WithEvents LISTBOX As System.Windows.Forms.ListBox
    Friend WithEvents RECORDSLABEL As System.Windows.Forms.Label
    Friend WithEvents FIRSTBUTTON As PinkieControls.ButtonXP
    Friend WithEvents PREVIOUSBUTTON As PinkieControls.ButtonXP
    Friend WithEvents NEXTBUTTON As PinkieControls.ButtonXP
    Friend WithEvents LASTBUTTON As PinkieControls.ButtonXP
    Friend WithEvents ADDBUTTON As PinkieControls.ButtonXP
    Friend WithEvents SAVEBUTTON As PinkieControls.ButtonXP
    Friend WithEvents EDITBUTTON As PinkieControls.ButtonXP
    Friend WithEvents BUTTONCANCEL As PinkieControls.ButtonXP
    Friend WithEvents DELETEBUTTON As PinkieControls.ButtonXP
    Friend WithEvents REVIEWERBUTTON As PinkieControls.ButtonXP

    Public Sub New(ByVal TABLENAME As String, ByVal COLUMNPREFIX As String, ByVal LISTCOLUMNNAME As String, ByVal SIGNEDRECORDS As Boolean)
        TABLE = TABLENAME
        PREFIX = COLUMNPREFIX
        LISTCOLUMN = LISTCOLUMNNAME
        SIGNED = SIGNEDRECORDS
    End Sub

    ''' <summary>
    ''' The boxes, FIELDS(i) with CAPTIONS(i) to its right, in columns of ROWS, each STEPX to the left
    ''' of the one before; the first caption at LBLX. KINDS(i) gives each box: T a text box, R a read
    ''' only text box, C a combo box, D a date picker, H a date and time picker.
    ''' </summary>
    Protected Sub FIELDSBUILD(ByVal CAPTIONS() As String, ByVal KINDS As String, ByVal ROWS As Integer, ByVal LBLX As Integer, ByVal LBLW As Integer, ByVal FLDW As Integer, ByVal STEPX As Integer)
        Dim LBL As System.Windows.Forms.Label
        Dim BOX As System.Windows.Forms.TextBox
        Dim PICKER As System.Windows.Forms.DateTimePicker
        Dim i As Integer
        ReDim FIELDS(CAPTIONS.Length - 1)
        For i = 0 To CAPTIONS.Length - 1
            LBL = New System.Windows.Forms.Label
            LBL.Location = New System.Drawing.Point(LBLX - STEPX * (i \ ROWS), 8 + 26 * (i Mod ROWS))
            LBL.Size = New System.Drawing.Size(LBLW, 26)
            LBL.Text = CAPTIONS(i)
            Select Case KINDS.Chars(i)
                Case "C"c
                    Me.FIELDS(i) = New System.Windows.Forms.ComboBox
                Case "D"c, "H"c
                    PICKER = New System.Windows.Forms.DateTimePicker
                    PICKER.Format = System.Windows.Forms.DateTimePickerFormat.Short
                    If KINDS.Chars(i) = "H"c Then
                        PICKER.Format = System.Windows.Forms.DateTimePickerFormat.Custom
                        PICKER.CustomFormat = "dd/MM/yyyy hh:mm tt"
                    End If
                    Me.FIELDS(i) = PICKER
                Case Else
                    BOX = New System.Windows.Forms.TextBox
                    BOX.ReadOnly = (KINDS.Chars(i) = "R"c)
                    BOX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
                    Me.FIELDS(i) = BOX
            End Select
            Me.FIELDS(i).Location = New System.Drawing.Point(LBLX - FLDW - STEPX * (i \ ROWS), 8 + 26 * (i Mod ROWS))
            Me.FIELDS(i).Size = New System.Drawing.Size(FLDW, 26)
            Me.Controls.Add(LBL)
            Me.Controls.Add(Me.FIELDS(i))
        Next
    End Sub

    ''' <summary>
    ''' The list (LISTW by LISTH), the record count and the arrows at NAVY, the action buttons at
    ''' BUTTONSY from ADDX leftwards (the reviewer's last on a signed screen), and the form WIDTH wide.
    ''' </summary>
    Protected Sub BUTTONSBUILD(ByVal LISTW As Integer, ByVal LISTH As Integer, ByVal NAVY As Integer, ByVal BUTTONSY As Integer, ByVal ADDX As Integer, ByVal WIDTH As Integer)
        '
        'LISTBOX
        '
        Me.LISTBOX = New System.Windows.Forms.ListBox
        Me.LISTBOX.BackColor = System.Drawing.Color.Pink
        Me.LISTBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LISTBOX.Location = New System.Drawing.Point(8, 8)
        Me.LISTBOX.Size = New System.Drawing.Size(LISTW, LISTH)
        Me.Controls.Add(Me.LISTBOX)
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL = New System.Windows.Forms.Label
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.Location = New System.Drawing.Point(88, NAVY)
        Me.RECORDSLABEL.Size = New System.Drawing.Size(176, 32)
        Me.RECORDSLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.RECORDSLABEL)
        Me.FIRSTBUTTON = NEWBUTTON("> |", 304, NAVY, 40)
        Me.PREVIOUSBUTTON = NEWBUTTON("> ", 264, NAVY, 40)
        Me.NEXTBUTTON = NEWBUTTON(" <", 48, NAVY, 40)
        Me.LASTBUTTON = NEWBUTTON("| <", 8, NAVY, 40)
        Me.ADDBUTTON = NEWBUTTON("اضافة", ADDX, BUTTONSY, 72)
        Me.SAVEBUTTON = NEWBUTTON("حفظ ", ADDX - 72, BUTTONSY, 72)
        Me.EDITBUTTON = NEWBUTTON("تعديل", ADDX - 144, BUTTONSY, 72)
        Me.BUTTONCANCEL = NEWBUTTON("الغاء", ADDX - 216, BUTTONSY, 72)
        Me.DELETEBUTTON = NEWBUTTON("حذف", ADDX - 288, BUTTONSY, 72)
        If SIGNED Then Me.REVIEWERBUTTON = NEWBUTTON("المراجع", ADDX - 360, BUTTONSY, 72)
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.ClientSize = New System.Drawing.Size(WIDTH, BUTTONSY + 42)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' A flat button at (X, Y), W wide, added to the form. Left to right, so the arrows of the
    ''' navigation buttons are not mirrored.
    ''' </summary>
    Protected Function NEWBUTTON(ByVal TXT As String, ByVal X As Integer, ByVal Y As Integer, ByVal W As Integer) As PinkieControls.ButtonXP
        NEWBUTTON = New PinkieControls.ButtonXP
        NEWBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        NEWBUTTON.Location = New System.Drawing.Point(X, Y)
        NEWBUTTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        NEWBUTTON.Size = New System.Drawing.Size(W, 32)
        NEWBUTTON.Text = TXT
        Me.Controls.Add(NEWBUTTON)
    End Function

    Private Sub RECORDSSCREEN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        LOADRECORDS()
    End Sub

    ''' <summary>
    ''' Reads the table, ordered by code, into the list; then the screen's lists (LOADCOMBOS).
    ''' </summary>
    Private Sub LOADRECORDS()
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        SqlConnection1.Open()
        SqlDataAdapter1 = New SqlDataAdapter("SELECT * FROM " & TABLE & " ORDER BY " & PREFIX & "1", SqlConnection1)
        DSRECORDS.Clear()
        SqlDataAdapter1.Fill(DSRECORDS, TABLE)
        BS.DataSource = DSRECORDS
        BS.DataMember = TABLE
        LISTBOX.DataSource = BS
        LISTBOX.DisplayMember = LISTCOLUMN
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        LOADCOMBOS()
        SHOWBUTTON()
        RecordCount()
    End Sub

    ''' <summary>
    ''' Fills the screen's combo boxes on each load; none here.
    ''' </summary>
    Protected Overridable Sub LOADCOMBOS()
    End Sub

    ''' <summary>
    ''' Shows "n من total" and the current row's fields; position 0 of 5 reads "1 من 5".
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim i As Integer
        Dim VALUE As Object
        RECORDSLABEL.Text = (BS.Position + 1).ToString & " من " & BS.Count.ToString
        FIRSTBUTTON.Enabled = BS.Position > 0
        PREVIOUSBUTTON.Enabled = BS.Position > 0
        NEXTBUTTON.Enabled = BS.Position < BS.Count - 1
        LASTBUTTON.Enabled = BS.Position < BS.Count - 1
        For i = 0 To FIELDS.Length - 1
            VALUE = CType(BS.Current, DataRowView).Item(PREFIX & (i + 1))
            If TypeOf FIELDS(i) Is DateTimePicker Then
                If IsDate(VALUE) Then CType(FIELDS(i), DateTimePicker).Value = VALUE
            Else
                FIELDS(i).Text = VALUE.ToString
            End If
        Next
    End Sub

    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
        If SIGNED Then REVIEWERBUTTON.Enabled = BUTTON4
    End Sub

    ''' <summary>
    ''' Clears the boxes, sets the screen's own first values (NEWRECORD) and proposes the highest
    ''' code plus one; an empty table gives 1.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand("SELECT MAX(" & PREFIX & "1) FROM " & TABLE, SqlConnection1)
        For i = 0 To FIELDS.Length - 1
            FIELDS(i).Text = ""
        Next
        NEWRECORD()
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        i = 0
        i = CMD.ExecuteScalar
        FIELDS(0).Text = Val(i) + 1
        SqlConnection1.Close()
        FIELDS(1).Focus()
    End Sub

    ''' <summary>
    ''' A new record's first values beyond the emptied boxes; none here.
    ''' </summary>
    Protected Overridable Sub NEWRECORD()
    End Sub

    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        Dim X As Integer = BS.Count
        Dim i As Integer
        Dim COLUMNS As String = PREFIX & "1"
        Dim VALUES As String = "@" & PREFIX & "1"
        If SEARCHITEM() Then Exit Sub
        If SIGNED Then FIELDS(FIELDS.Length - 3).Text = USERNAME
        For i = 2 To FIELDS.Length
            COLUMNS &= ", " & PREFIX & i
            VALUES &= ", @" & PREFIX & i
        Next
        SAVERECORD("INSERT INTO " & TABLE & "(" & COLUMNS & ") VALUES (" & VALUES & ")")
        If writeFailed Then Exit Sub
        LOADRECORDS()
        BS.Position = X
        RecordCount()
    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Dim P As Integer = BS.Position
        Dim i As Integer
        Dim SETS As String = ""
        For i = 2 To FIELDS.Length
            If i > 2 Then SETS &= ", "
            SETS &= PREFIX & i & " = @" & PREFIX & i
        Next
        SAVERECORD("UPDATE " & TABLE & " SET " & SETS & " WHERE " & PREFIX & "1 = @" & PREFIX & "1")
        If writeFailed Then Exit Sub
        LOADRECORDS()
        BS.Position = P
        RecordCount()
    End Sub

    ''' <summary>
    ''' True, after saying so, when a new record may not be saved; never here.
    ''' </summary>
    Protected Overridable Function SEARCHITEM() As Boolean
        SEARCHITEM = False
    End Function

    ''' <summary>
    ''' The screen's computed boxes, worked out before each save; none here.
    ''' </summary>
    Protected Overridable Sub CALCULATOR()
    End Sub

    ''' <summary>
    ''' Computes (CALCULATOR), then runs the insert or update with @PREFIX1 onwards taken from the
    ''' boxes (ADDPARAMETER).
    ''' </summary>
    Private Sub SAVERECORD(ByVal SQL As String)
        On Error Resume Next
        Dim i As Integer
        Dim CMD As New SqlCommand(SQL, SqlConnection1)
        CALCULATOR()
        For i = 0 To FIELDS.Length - 1
            ADDPARAMETER(CMD, i)
        Next
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        CMD.ExecuteNonQuery()
        writeFailed = (Err.Number <> 0)
        If writeFailed Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        SqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' The parameter of FIELDS(i): a date picker's day as a date, a number column (ISNUMBER) as a
    ''' number (an empty box as 0), the rest as text.
    ''' </summary>
    Protected Overridable Sub ADDPARAMETER(ByVal CMD As SqlCommand, ByVal i As Integer)
        On Error Resume Next
        If TypeOf FIELDS(i) Is DateTimePicker Then
            CMD.Parameters.Add("@" & PREFIX & (i + 1), SqlDbType.DateTime).Value = CType(FIELDS(i), DateTimePicker).Value.Date
        ElseIf ISNUMBER(i) Then
            CMD.Parameters.Add("@" & PREFIX & (i + 1), SqlDbType.Float).Value = Val(FIELDS(i).Text)
        Else
            CMD.Parameters.Add("@" & PREFIX & (i + 1), SqlDbType.NVarChar).Value = FIELDS(i).Text.Trim
        End If
    End Sub

    ''' <summary>
    ''' True for the boxes stored as numbers; none here.
    ''' </summary>
    Protected Overridable Function ISNUMBER(ByVal i As Integer) As Boolean
        ISNUMBER = False
    End Function

    ''' <summary>
    ''' Signs the current record off with the reviewer's name and today's date and saves it.
    ''' </summary>
    Private Sub REVIEWERBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REVIEWERBUTTON.Click
        On Error Resume Next
        FIELDS(FIELDS.Length - 2).Text = USERNAME
        FIELDS(FIELDS.Length - 1).Text = Format(Now.Date, "dd-MM-yyyy")
        EDITBUTTON_Click(sender, e)
    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD(TABLE, PREFIX & "1", FIELDS(0), BS, True)
        LOADRECORDS()
    End Sub

    Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
        On Error Resume Next
        RecordCount()
    End Sub

    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        BS.Position = 0
    End Sub

    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position - 1
    End Sub

    Private Sub NEXTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEXTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position + 1
    End Sub

    Private Sub LASTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LASTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Count - 1
    End Sub
End Class
