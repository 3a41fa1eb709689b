Imports System.Data.SqlClient

''' <summary>
''' A search screen: the rows of TABLE for the name chosen in ComboBox1 (the distinct values of
''' COLUMN) listed in the grid by the screen's own query (SEARCHADAPTER). A screen with a report
''' prints the name's rows with it; one without searches between the days of DateTimePicker1 and
''' DateTimePicker2. An empty name is asked for with ASK.
''' </summary>
Public Class SEARCHSCREEN
    Inherits System.Windows.Forms.Form

    Dim TABLE As String
    Dim COLUMN As String
    Dim ASK As String
    ''' <summary>
    ''' Nothing selects the date-range layout in SEARCHBUILD; otherwise the object given is used
    ''' only for its type, since each print builds a new instance of that type.
    ''' </summary>
    Dim rpt As Object

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SEARCHBUTTON As PinkieControls.ButtonXP
    Friend WithEvents PRINTBUTTON As PinkieControls.ButtonXP
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView

    Public Sub New(ByVal TABLENAME As String, ByVal COLUMNNAME As String, ByVal ASKTEXT As String, ByVal REPORT As Object)
        TABLE = TABLENAME
        COLUMN = COLUMNNAME
        ASK = ASKTEXT
        rpt = REPORT
    End Sub

    ''' <summary>
    ''' The name's caption and box, the search button and the grid; the days below the name, or the
    ''' print button beside the search when there is a report.
    ''' </summary>
    Protected Sub SEARCHBUILD(ByVal CAPTION As String)
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.SEARCHBUTTON = New PinkieControls.ButtonXP
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        ' Paired with EndInit at the end, so the grid takes all its settings before it finishes
        ' initialising.
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label1.Location = New System.Drawing.Point(664, 8)
        Me.Label1.Size = New System.Drawing.Size(120, 26)
        Me.Label1.Text = CAPTION
        ' Right to left across the 792-wide client: caption 664 to 784, name box 364 to 664,
        ' search button 8 to 128, grid 8 to 784 below them.
        Me.ComboBox1.Location = New System.Drawing.Point(364, 8)
        Me.ComboBox1.Size = New System.Drawing.Size(300, 27)
        Me.SEARCHBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SEARCHBUTTON.Location = New System.Drawing.Point(8, 8)
        Me.SEARCHBUTTON.Size = New System.Drawing.Size(120, 32)
        Me.SEARCHBUTTON.Text = "بحث"
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Pink
        Me.DataGridView1.Location = New System.Drawing.Point(8, 48)
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(776, 348)
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.ClientSize = New System.Drawing.Size(792, 404)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        ' The date row sits at y42, so the grid moves down from 48 to 80 and shrinks from 348 to
        ' 316 high, keeping its bottom at 396 inside the 404-high client.
        If rpt Is Nothing Then
            Me.Label2 = New System.Windows.Forms.Label
            Me.Label2.Location = New System.Drawing.Point(664, 42)
            Me.Label2.Size = New System.Drawing.Size(120, 26)
            Me.Label2.Text = "من"
            Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
            Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
            Me.DateTimePicker1.Location = New System.Drawing.Point(514, 42)
            Me.DateTimePicker1.Size = New System.Drawing.Size(150, 26)
            Me.Label3 = New System.Windows.Forms.Label
            Me.Label3.Location = New System.Drawing.Point(424, 42)
            Me.Label3.Size = New System.Drawing.Size(80, 26)
            Me.Label3.Text = "الى"
            Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
            Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
            Me.DateTimePicker2.Location = New System.Drawing.Point(274, 42)
            Me.DateTimePicker2.Size = New System.Drawing.Size(150, 26)
            Me.DataGridView1.Location = New System.Drawing.Point(8, 80)
            Me.DataGridView1.Size = New System.Drawing.Size(776, 316)
            Me.Controls.Add(Me.Label2)
            Me.Controls.Add(Me.DateTimePicker1)
            Me.Controls.Add(Me.Label3)
            Me.Controls.Add(Me.DateTimePicker2)
            Me.Controls.Add(Me.SEARCHBUTTON)
        Else
            Me.PRINTBUTTON = New PinkieControls.ButtonXP
            Me.PRINTBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.PRINTBUTTON.Location = New System.Drawing.Point(136, 8)
            Me.PRINTBUTTON.Size = New System.Drawing.Size(120, 32)
            Me.PRINTBUTTON.Text = "طباعة"
            ' The date pickers are created only in the other branch, so only a screen with no
            ' report can read them in its query.
            Me.Controls.Add(Me.SEARCHBUTTON)
            Me.Controls.Add(Me.PRINTBUTTON)
        End If
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Private Sub SEARCHSCREEN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Sets SqlConnection1's connection string on each load, before the name list is filled.
        SqlConnection1.ConnectionString = constring
        FILLCOMBOBOX(TABLE, COLUMN, ComboBox1)
    End Sub

    ''' <summary>
    ''' True, after asking for it, when no name is chosen.
    ''' </summary>
    Private Function NONAME() As Boolean
        On Error Resume Next
        ' Only empty text counts as no name: a typed name missing from the list passes, and so
        ' does a name of spaces, since Len counts them.
        If Len(ComboBox1.Text) = 0 Then
            MessageBox.Show(ASK, "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            ComboBox1.Focus()
            ' When a name is present the result keeps its default False, so the caller goes on.
            NONAME = True
        End If
    End Function

    ''' <summary>
    ''' Only stores the settings; no control exists until SEARCHBUILD runs, so a derived screen must
    ''' call SEARCHBUILD before the form loads, because the load handler and both buttons use
    ''' ComboBox1.
    ''' </summary>
    Private Sub SEARCHBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHBUTTON.Click
        On Error Resume Next
        If NONAME() Then Exit Sub
        Dim DT As New DataTable
        ' The derived screen's own query for the chosen name; its aliases become the grid's column
        ' headers.
        Dim DA As SqlDataAdapter = SEARCHADAPTER()
        DA.Fill(DT)
        ' A new table on each search, so the grid shows only the latest results.
        DataGridView1.DataSource = DT
        DA.Dispose()
    End Sub

    ''' <summary>
    ''' The screen's query for the chosen name; none here.
    ''' </summary>
    Protected Overridable Function SEARCHADAPTER() As SqlDataAdapter
        SEARCHADAPTER = Nothing
    End Function

    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        ' Each print opens its own viewer window.
        Dim frm As New frmPrint
        On Error Resume Next
        If NONAME() Then Exit Sub
        ' A fresh report object on every print, so the selection formula of an earlier print does
        ' not carry over.
        rpt = Activator.CreateInstance(rpt.GetType())
        GETSERVERNAMEANDDATABASENAME(rpt, "RALLANIA", "", "")
        ' Quotes are doubled so the name stays inside the formula's string: O'Neil becomes
        ' 'O''Neil'.
        rpt.RecordSelectionFormula = "{" & TABLE & "." & COLUMN & "} like '" & Replace(ComboBox1.Text, "'", "''") & "'"
        frm.CrystalReportViewer1.ReportSource = rpt
        frm.CrystalReportViewer1.Zoom(65)
        frm.CrystalReportViewer1.RefreshReport()
        frm.Show()
    End Sub
End Class
