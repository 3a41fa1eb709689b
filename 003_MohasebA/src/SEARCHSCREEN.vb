Imports System.Data.OleDb

''' <summary>
''' A search screen: the rows of TABLE for the name chosen in ComboBox1 (the distinct values of
''' COLUMN) listed in the grid by the screen's own query (SEARCHADAPTER). There is no report for
''' these searches, so the grid is their result. An empty name is asked for with ASK.
''' </summary>
Public Class SEARCHSCREEN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One connection per screen from the shared constring; Fill opens it for each query and closes
    ''' it again, as it finds it closed.
    ''' </summary>
    Dim con As New OleDbConnection(constring)
    ''' <summary>
    ''' TABLE and COLUMN are pasted into Load's SQL as they stand, e.g. BANKS and BANKNAME give
    ''' SELECT DISTINCT BANKNAME FROM BANKS.
    ''' </summary>
    Dim TABLE As String
    Dim COLUMN As String
    Dim ASK As String

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The two date pickers, Label2 and Label3 stay Nothing unless SEARCHBUILD runs with DATES, so
    ''' only screens built that way may read them in SEARCHADAPTER.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SEARCHBUTTON As PinkieControls.ButtonXP
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Only stores the three values and makes no control, so SEARCHBUILD must have run before the
    ''' form loads, as Load fills ComboBox1.
    ''' </summary>
    Public Sub New(ByVal TABLENAME As String, ByVal COLUMNNAME As String, ByVal ASKTEXT As String)
        TABLE = TABLENAME
        COLUMN = COLUMNNAME
        ASK = ASKTEXT
    End Sub

    ''' <summary>
    ''' The name's caption and box, the search button and the grid; with DATES the first and last
    ''' day below the name.
    ''' </summary>
    Protected Sub SEARCHBUILD(ByVal CAPTION As String, ByVal DATES As Boolean)
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.SEARCHBUTTON = New PinkieControls.ButtonXP
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        ' BeginInit here and EndInit at the end let the grid take its settings as one batch.
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(664, 8)
        Me.Label1.Size = New System.Drawing.Size(120, 26)
        Me.Label1.Text = CAPTION
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(364, 8)
        Me.ComboBox1.Size = New System.Drawing.Size(300, 27)
        '
        'SEARCHBUTTON
        '
        Me.SEARCHBUTTON.DefaultScheme = True
        Me.SEARCHBUTTON.Location = New System.Drawing.Point(8, 8)
        Me.SEARCHBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.SEARCHBUTTON.Size = New System.Drawing.Size(120, 40)
        Me.SEARCHBUTTON.Text = "بحث"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        ' Without dates the grid starts at y 56, under the 40-high button at y 8, and 56 + 340 =
        ' 396 leaves 8 pixels to the 404-high client area.
        Me.DataGridView1.Location = New System.Drawing.Point(8, 56)
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(776, 340)
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.ClientSize = New System.Drawing.Size(792, 404)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        If DATES Then
            Me.Label2 = New System.Windows.Forms.Label
            Me.Label2.BackColor = System.Drawing.Color.Transparent
            Me.Label2.ForeColor = System.Drawing.Color.White
            Me.Label2.Location = New System.Drawing.Point(664, 42)
            Me.Label2.Size = New System.Drawing.Size(120, 26)
            Me.Label2.Text = "من"
            Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
            Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
            Me.DateTimePicker1.Location = New System.Drawing.Point(514, 42)
            Me.DateTimePicker1.Size = New System.Drawing.Size(150, 26)
            Me.Label3 = New System.Windows.Forms.Label
            Me.Label3.BackColor = System.Drawing.Color.Transparent
            Me.Label3.ForeColor = System.Drawing.Color.White
            Me.Label3.Location = New System.Drawing.Point(424, 42)
            Me.Label3.Size = New System.Drawing.Size(80, 26)
            Me.Label3.Text = "الى"
            Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
            Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
            Me.DateTimePicker2.Location = New System.Drawing.Point(274, 42)
            Me.DateTimePicker2.Size = New System.Drawing.Size(150, 26)
            ' With the date row at y 42 the grid moves down to 80 and loses the same 24 pixels of
            ' height, so its bottom stays at 80 + 316 = 396.
            Me.DataGridView1.Location = New System.Drawing.Point(8, 80)
            Me.DataGridView1.Size = New System.Drawing.Size(776, 316)
            Me.Controls.Add(Me.Label2)
            Me.Controls.Add(Me.DateTimePicker1)
            Me.Controls.Add(Me.Label3)
            Me.Controls.Add(Me.DateTimePicker2)
        End If
        Me.Controls.Add(Me.SEARCHBUTTON)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        ' RightToLeft turns the text direction only; the positions above are already laid out
        ' right to left, the caption ending at 664 + 120 = 784.
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' Loads the distinct names of TABLE.COLUMN into ComboBox1.
    ''' </summary>
    Private Sub SEARCHSCREEN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failing step is skipped, so if the query fails ComboBox1 stays empty and the form
        ' still opens.
        On Error Resume Next
        Dim I As Integer
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter("SELECT DISTINCT " & COLUMN & " FROM " & TABLE, con)
        da.Fill(ds)
        For I = 0 To ds.Tables(0).Rows.Count - 1
            ' Each distinct value is added once, in the query's order; the box also takes typed
            ' text, and the search reads its Text, so an unlisted name can still be searched.
            ComboBox1.Items.Add(ds.Tables(0).Rows(I).Item(0))
        Next
        da.Dispose()
    End Sub

    Private Sub SEARCHBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEARCHBUTTON.Click
        On Error Resume Next
        ' Only an empty text is refused; a name of spaces passes on to the query.
        If Len(ComboBox1.Text) = 0 Then
            MessageBox.Show(ASK, "بحث وطباعه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            ComboBox1.Focus()
            Exit Sub
        End If
        Dim dt As New DataTable
        ' The subclass's query, reading ComboBox1.Text and any dates; with the base SEARCHADAPTER
        ' it is Nothing, Fill then fails and is skipped, and the grid shows the empty table dt.
        Dim da As OleDbDataAdapter = SEARCHADAPTER(con)
        da.Fill(dt)
        ' A new table each click replaces the grid's source, so results of earlier searches never
        ' pile up.
        DataGridView1.DataSource = dt
        da.Dispose()
    End Sub

    ''' <summary>
    ''' The screen's query on CON for the chosen name; none here.
    ''' </summary>
    Protected Overridable Function SEARCHADAPTER(ByVal con As OleDbConnection) As OleDbDataAdapter
        ' Subclasses return an adapter built on the given connection with its SELECT and
        ' parameters already added; the click fills it and disposes it.
        SEARCHADAPTER = Nothing
    End Function
End Class
