' Stand-in for the Crystal Reports runtime (report engine, shared types, cached report source and
' the Windows Forms viewer), which can't be had here. No .rpt templates exist, so a report keeps
' only what the code hands it (selection formula, text objects, table locations and logons); its
' sections, text objects and tables are made when the code first asks for them, and the viewer
' shows all of it as plain read-only text.

Namespace CrystalDecisions.Shared

    Public Class ConnectionInfo
        Public Property ServerName() As String = ""
        Public Property DatabaseName() As String = ""
        Public Property UserID() As String = ""
        Public Property Password() As String = ""
        Public Property IntegratedSecurity() As Boolean
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo() As New ConnectionInfo
    End Class

    ''' <summary>
    ''' Only named by the report classes' toolbox attribute; nothing is exported here.
    ''' </summary>
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        ''' <summary>
        ''' Nothing is cached here; the value only answers the report classes that ask for it.
        ''' </summary>
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class

End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' Entries are made the first time an index is asked for, since no template lists them.
    ''' </summary>
    Public Class ObjectList(Of T As New)
        Friend ReadOnly Made As New List(Of T)

        Public Sub New(ByVal first As Integer)
            While Made.Count < first
                Made.Add(New T)
            End While
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As T
            Get
                While Made.Count <= index
                    Made.Add(New T)
                End While
                Return Made(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Made.Count
            End Get
        End Property
    End Class

    Public Class TextObject
        Public Property Name() As String = ""
        Public Property Text() As String = ""
    End Class

    Public Class ReportObjects
        Friend ReadOnly Made As New List(Of TextObject)

        ''' <summary>
        ''' The text object of this name (case ignored), made empty when first asked for.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal name As String) As TextObject
            Get
                For Each obj As TextObject In Made
                    If String.Equals(obj.Name, name, StringComparison.OrdinalIgnoreCase) Then Return obj
                Next
                Dim made1 As New TextObject
                made1.Name = name
                Made.Add(made1)
                Return made1
            End Get
        End Property
    End Class

    Public Class Section
        Public ReadOnly Property ReportObjects() As New ReportObjects
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections() As New ObjectList(Of Section)(0)
    End Class

    Public Class Table
        Public Property Location() As String = ""
        Public Property LogOnInfo() As CrystalDecisions.Shared.TableLogOnInfo

        Public Sub ApplyLogOnInfo(ByVal logOnInfo As CrystalDecisions.Shared.TableLogOnInfo)
            Me.LogOnInfo = logOnInfo
        End Sub
    End Class

    Public Class Database
        ''' <summary>
        ''' A report reads at least one table, so the first is there before anyone asks for it.
        ''' </summary>
        Public ReadOnly Property Tables() As New ObjectList(Of Table)(1)
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property ReportDefinition() As New ReportDefinition
        Public ReadOnly Property Database() As New Database
        Public Property RecordSelectionFormula() As String = ""
        Public Overridable Property ResourceName() As String = ""
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Control

        Private ReadOnly page As New System.Windows.Forms.TextBox
        Private zoomPercent As Integer = 100

        ''' <summary>
        ''' The page reads left to right even on a right-to-left form: its lines are "label: value" with
        ''' formulas in Crystal's own syntax, and an Arabic value still runs right to left inside its
        ''' line. Long formulas wrap, so each line is seen whole from its start.
        ''' </summary>
        Public Sub New()
            page.Multiline = True
            page.ReadOnly = True
            page.RightToLeft = System.Windows.Forms.RightToLeft.No
            page.WordWrap = True
            page.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            page.Dock = System.Windows.Forms.DockStyle.Fill
            Controls.Add(page)
        End Sub

        ''' <summary>
        ''' The report to show, normally a ReportDocument; it is read at RefreshReport.
        ''' </summary>
        Public Property ReportSource() As Object
        Public Property ActiveViewIndex() As Integer
        Public Property DisplayGroupTree() As Boolean = True
        Public Property SelectionFormula() As String = ""

        Public Property BorderStyle() As System.Windows.Forms.BorderStyle
            Get
                Return page.BorderStyle
            End Get
            Set(ByVal value As System.Windows.Forms.BorderStyle)
                page.BorderStyle = value
            End Set
        End Property

        ''' <summary>
        ''' What the viewer shows since the last RefreshReport.
        ''' </summary>
        Public ReadOnly Property ShownText() As String
            Get
                Return page.Text
            End Get
        End Property

        Public Sub Zoom(ByVal percent As Integer)
            zoomPercent = percent
        End Sub

        Public Sub RefreshReport()
            Dim lines As New List(Of String)
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If rpt Is Nothing Then
                lines.Add("Report: " & If(ReportSource Is Nothing, "(none)", ReportSource.GetType().Name))
            Else
                lines.Add("Report: " & rpt.GetType().Name & " (" & rpt.ResourceName & ")")
                lines.Add("Selection formula: " & rpt.RecordSelectionFormula)
                For Each sec As CrystalDecisions.CrystalReports.Engine.Section In rpt.ReportDefinition.Sections.Made
                    For Each obj As CrystalDecisions.CrystalReports.Engine.TextObject In sec.ReportObjects.Made
                        lines.Add(obj.Name & ": " & obj.Text)
                    Next
                Next
                For i As Integer = 0 To rpt.Database.Tables.Count - 1
                    Dim tbl As CrystalDecisions.CrystalReports.Engine.Table = rpt.Database.Tables(i)
                    Dim line As String = "Table " & i & ": " & tbl.Location
                    If tbl.LogOnInfo IsNot Nothing Then
                        line &= " (server " & tbl.LogOnInfo.ConnectionInfo.ServerName & ", database " & tbl.LogOnInfo.ConnectionInfo.DatabaseName & ")"
                    End If
                    lines.Add(line)
                Next
            End If
            If Len(SelectionFormula) > 0 Then lines.Add("Viewer selection formula: " & SelectionFormula)
            lines.Add("Zoom: " & zoomPercent & "%")
            page.Text = String.Join(Environment.NewLine, lines.ToArray())
        End Sub

    End Class

End Namespace
