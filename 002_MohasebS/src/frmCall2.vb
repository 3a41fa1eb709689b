' Lets the user search the TELEPHONE table by one of four columns, or take every row, then list
' the matches in ListView1 or print them through an rptCall report in a new frmPrint window. On
' load it fills ds and BS, fills the four combo boxes from TEL2, TEL4, TEL3 and TEL5, and sets
' ListView1 up with column headers but no rows. The radio buttons only switch which combo box is
' enabled. The search and print handlers check the radio buttons themselves, so the checked
' button, not the enabled box, decides the filter. Both handlers double single quotes in the typed
' text before putting it into SQL or a report formula.
Imports System.Data.SqlClient
Public Class frmCall2

    ''' <summary>
    ''' Bound in Load to the TELEPHONE table of ds, which is filled ordered by TEL1.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' Each print replaces the report object with a new one, so an open viewer keeps its own. Each
    ''' branch sets RecordSelectionFormula, so an earlier filter never carries over.
    ''' </summary>
    Dim rpt As New rptCall
    Dim flag As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub frmCall2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under On Error Resume Next, a failed open or fill goes on to the next statement, so the
        ' combo boxes and the ListView headers are still attempted.
        On Error Resume Next
        SqlConnection1.ConnectionString = constring
        ' Constraints stay off while the table is cleared and filled, then are turned back on, so
        ' they are checked once on the loaded rows rather than row by row.
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim SQL As String = "SELECT * FROM TELEPHONE ORDER BY TEL1"
        ' A new adapter is built on each load for this query and is disposed once the fill is
        ' done.
        SqlDataAdapter1 = New SqlDataAdapter(SQL, SqlConnection1)
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "TELEPHONE")
        BS.DataSource = ds
        BS.DataMember = "TELEPHONE"
        ds.EnforceConstraints = True
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        ComboBox1.Focus()
        ' Each combo box is tied to one column: 1 to TEL2, 2 to TEL4, 3 to TEL3, 4 to TEL5.
        ' SEARCHBUTTON_Click and PRINTBUTTON_Click use the same pairing, so a change here must be
        ' made there too.
        FILLCOMBOBOX("TELEPHONE", "TEL2", ComboBox1)
        FILLCOMBOBOX("TELEPHONE", "TEL4", ComboBox2)
        FILLCOMBOBOX("TELEPHONE", "TEL3", ComboBox3)
        FILLCOMBOBOX("TELEPHONE", "TEL5", ComboBox4)
        ' Only builds the headers, so the list shows its columns before any search runs.
        FORMATLISTVIEW()

    End Sub


    ''' <summary>
    ''' Mode 5 takes every row, so no value box is needed and all four are disabled.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        On Error Resume Next
        ComboBox1.Enabled = False
        ComboBox2.Enabled = False
        ComboBox3.Enabled = False
        ComboBox4.Enabled = False
    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        On Error Resume Next
        ComboBox1.Enabled = False
        ComboBox2.Enabled = False
        ComboBox3.Enabled = False
        ComboBox4.Enabled = True
    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        On Error Resume Next
        ComboBox1.Enabled = False
        ComboBox2.Enabled = False
        ComboBox3.Enabled = True
        ComboBox4.Enabled = False
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        On Error Resume Next
        ComboBox1.Enabled = False
        ComboBox2.Enabled = True
        ComboBox3.Enabled = False
        ComboBox4.Enabled = False
    End Sub

    ''' <summary>
    ''' Each of RadioButton1–4 enables only its own combo box and disables the other three, matching
    ''' the pairing used in Load.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        On Error Resume Next
        ComboBox1.Enabled = True
        ComboBox2.Enabled = False
        ComboBox3.Enabled = False
        ComboBox4.Enabled = False
    End Sub

    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        Dim frm As New frmPrint
        rpt = New rptCall
        ' The handler is set only after frm and rpt are created, so a failure while creating them
        ' is not resumed past.
        On Error Resume Next
        ' If no radio button is checked, no branch runs and the new report is shown without
        ' GETSERVERNAMEANDDATABASENAME having been called on it.
        If RadioButton1.Checked Then
            If Len(ComboBox1.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل الاسم  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox1.Focus()
                Exit Sub
            Else
                GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
                ' Doubling quotes keeps the literal closed: O'Neil becomes 'O''Neil'. Without
                ' wildcards in the text, like matches the whole value only.
                rpt.RecordSelectionFormula = "{TELEPHONE.TEL2} like '" & Replace(ComboBox1.Text, "'", "''") & "'"
            End If
        ElseIf RadioButton2.Checked Then
            If Len(ComboBox2.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل التليفون  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox2.Focus()
                Exit Sub
            Else
                GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
                rpt.RecordSelectionFormula = "{TELEPHONE.TEL4} like '" & Replace(ComboBox2.Text, "'", "''") & "'"
            End If
        ElseIf RadioButton3.Checked Then
            If Len(ComboBox3.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل العنوان  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox3.Focus()
                Exit Sub
            Else
                GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
                rpt.RecordSelectionFormula = "{TELEPHONE.TEL3} like '" & Replace(ComboBox3.Text, "'", "''") & "'"
            End If
        ElseIf RadioButton4.Checked Then
            If Len(ComboBox4.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل الوظيفة  التى تبحث عنها", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox4.Focus()
                Exit Sub
            Else
                GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
                rpt.RecordSelectionFormula = "{TELEPHONE.TEL5} like '" & Replace(ComboBox4.Text, "'", "''") & "'"
            End If
        ElseIf RadioButton5.Checked Then
            GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
            ' An empty formula removes any record filter, so the report prints every TELEPHONE
            ' row.
            rpt.RecordSelectionFormula = ""
        End If
        frm.CrystalReportViewer1.ReportSource = rpt
        ' The zoom of 65 percent is set before RefreshReport, so the report first appears at that
        ' size.
        frm.CrystalReportViewer1.Zoom(65)

        frm.CrystalReportViewer1.RefreshReport()
        frm.Show()
    End Sub

    ''' <summary>
    ''' Runs any SELECT through a data reader and rebuilds ListView1 from it. Headers come from the
    ''' result's field names, field 0 becomes the item text and each later field becomes a sub-item.
    ''' With the six-column queries used here, TEL6 is the item text and TEL5, TEL4, TEL3, TEL2,
    ''' TEL1 follow as five sub-items.
    ''' </summary>
    Private Sub DISPLAYLISTVIEW(ByVal SQL As String)
        On Error Resume Next
        Dim i As Integer
        Dim Conn As SqlConnection = New SqlConnection
        Dim Cmd As SqlCommand = New SqlCommand
        Dim dr As SqlDataReader
        Dim itmX As ListViewItem
        'OPEN CONNECTION
        Conn.ConnectionString = constring
        Conn.Open()
        'ASSOCIATE SqlConnection WITH SQLCommand
        Cmd.Connection = Conn
        'SET THE SQLCommand CommandType TO text
        Cmd.CommandType = CommandType.Text
        'ASSOCIATE SQL QUERY WITH SQLCommand
        Cmd.CommandText = SQL
        'CREATE SqlDataReader TO GET DATA FROM SQL SERVER TABLE
        dr = Cmd.ExecuteReader
        ' Clear removes columns as well as items, so the headers are added again from the reader
        ' on every call.
        ListView1.Clear()
        If dr Is Nothing Then
            Conn.Close()
            Exit Sub
        End If
        'SET HEADER TEXT
        For i = 0 To dr.FieldCount - 1
            Me.ListView1.Columns.Add(dr.GetName(i), 200, HorizontalAlignment.Center)
        Next
        'GET RECORDS USING SqlDataReader
        Do While dr.Read()
            itmX = New ListViewItem
            'GET DATA OF THE FIRST COLUMN
            itmX.Text = CType(dr(0), String)
            'GET DATA OF THE SECOND COLUMN AND SO ON......(USING SUBITEMS)
            For i = 1 To dr.FieldCount - 1
                ' A null field is added as an empty string, so each row still gets one sub-item
                ' per header and stays lined up with the columns.
                If IsDBNull(dr(i)) = False Then
                    itmX.SubItems.Add(CType(dr(i), String))
                Else
                    itmX.SubItems.Add("")
                End If
            Next
            'ADD ITEMS TO LISTVIEW
            Me.ListView1.Items.Add(itmX)
        Loop
        'FINALLY CLOSE THE CONNECTION
        Conn.Close()
    End Sub
    ''' <summary>
    ''' Reads only the field names of the shared column list to make the headers, and never calls
    ''' Read. ListView1 therefore starts with the same columns DISPLAYLISTVIEW later shows.
    ''' </summary>
    Private Sub FORMATLISTVIEW()
        Dim i As Integer
        Dim Conn As SqlConnection = New SqlConnection
        Dim Cmd As SqlCommand = New SqlCommand
        Dim dr As SqlDataReader
        'OPEN CONNECTION
        Dim SQL As String


        ' The column order sets the layout: TEL6 comes first and becomes the item text, TEL1 comes
        ' last and becomes the final sub-item.
        SQL = "SELECT  TEL6 AS [البيان],TEL5 AS [الوظيفه],TEL4 AS [التليفون],TEL3 AS [العنوان],TEL2 AS [الاسم], TEL1 AS [مسلسل]  FROM TELEPHONE "


        Conn.ConnectionString = constring
        Conn.Open()
        'ASSOCIATE SqlConnection WITH SQLCommand
        Cmd.Connection = Conn
        'SET THE SQLCommand CommandType TO text
        Cmd.CommandType = CommandType.Text
        'ASSOCIATE SQL QUERY WITH SQLCommand
        Cmd.CommandText = SQL
        'CREATE SqlDataReader TO GET DATA FROM SQL SERVER TABLE
        dr = Cmd.ExecuteReader
        ListView1.Clear()
        'SET HEADER TEXT
        For i = 0 To dr.FieldCount - 1
            Me.ListView1.Columns.Add(dr.GetName(i), 200, HorizontalAlignment.Center)
        Next

        Conn.Close()

    End Sub

    ''' <summary>
    ''' All five queries are built first from the current combo texts, and the checked radio button
    ''' picks which one is run. Each query has the same column list, so the headers never change
    ''' between searches.
    ''' </summary>
    Private Sub SEARCHBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHBUTTON.Click
        Dim SQL2 As String
        Dim SQL3 As String
        Dim SQL4 As String
        Dim SQL5 As String
        Dim SQL6 As String
        SQL2 = "SELECT  TEL6 AS [البيان],TEL5 AS [الوظيفه],TEL4 AS [التليفون],TEL3 AS [العنوان],TEL2 AS [الاسم], TEL1 AS [مسلسل]  FROM TELEPHONE WHERE TEL2 = '" & Replace(ComboBox1.Text, "'", "''") & "'"
        SQL3 = "SELECT  TEL6 AS [البيان],TEL5 AS [الوظيفه],TEL4 AS [التليفون],TEL3 AS [العنوان],TEL2 AS [الاسم], TEL1 AS [مسلسل]  FROM TELEPHONE WHERE TEL4 = '" & Replace(ComboBox2.Text, "'", "''") & "'"
        SQL4 = "SELECT  TEL6 AS [البيان],TEL5 AS [الوظيفه],TEL4 AS [التليفون],TEL3 AS [العنوان],TEL2 AS [الاسم], TEL1 AS [مسلسل]  FROM TELEPHONE WHERE TEL3 = '" & Replace(ComboBox3.Text, "'", "''") & "'"
        ' Only the TEL5 search uses like, with no wildcards added, so it matches the whole value
        ' unless the user types % or _. For example, typing eng% matches every TEL5 value that
        ' starts with eng.
        SQL5 = "SELECT  TEL6 AS [البيان],TEL5 AS [الوظيفه],TEL4 AS [التليفون],TEL3 AS [العنوان],TEL2 AS [الاسم], TEL1 AS [مسلسل]  FROM TELEPHONE WHERE TEL5 like '" & Replace(ComboBox4.Text, "'", "''") & "'"
        SQL6 = "SELECT  TEL6 AS [البيان],TEL5 AS [الوظيفه],TEL4 AS [التليفون],TEL3 AS [العنوان],TEL2 AS [الاسم], TEL1 AS [مسلسل]  FROM TELEPHONE "

        On Error Resume Next

        If RadioButton1.Checked Then
            If Len(ComboBox1.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل الاسم  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox1.Focus()
                Exit Sub
            Else
                DISPLAYLISTVIEW(SQL2)
            End If
        ElseIf RadioButton2.Checked Then
            If Len(ComboBox2.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل رقم التليفون  الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox2.Focus()
                Exit Sub
            Else
                DISPLAYLISTVIEW(SQL3)
            End If
        ElseIf RadioButton3.Checked Then
            If Len(ComboBox3.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل العنوان الذى تبحث عنه", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox3.Focus()
                Exit Sub
            Else
                DISPLAYLISTVIEW(SQL4)
            End If
        ElseIf RadioButton4.Checked Then
            If Len(ComboBox4.Text) = 0 Then
                MessageBox.Show("من فضلك ادخل الوظيفة  التى تبحث عنها", "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ComboBox4.Focus()
                Exit Sub
            Else
                DISPLAYLISTVIEW(SQL5)
            End If
        ElseIf RadioButton5.Checked Then
            ' SQL6 has no WHERE clause, so every row is listed.
            DISPLAYLISTVIEW(SQL6)
        End If


    End Sub

    ''' <summary>
    ''' This form is hidden rather than closed, and a new frmCall1 is shown each time the button is
    ''' clicked.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        Me.Hide()
        Dim FRM As New frmCall1
        FRM.Show()
    End Sub

End Class
