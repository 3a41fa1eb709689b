' Declares the state of a Windows Forms data-entry form: two OleDb data adapters, one connection,
' eight OleDb commands, a typed and an untyped dataset, two event-raising binding managers and a
' Crystal report object, alongside labels, text boxes, a date picker, combo boxes, a grid with a
' table style and seven text columns, and navigation and edit buttons. Option Strict Off lets the
' class use late binding and implicit narrowing conversions, such as assigning text to numeric
' fields. The constructor builds the base form first, and Dispose releases the component container
' before the base form.
Option Strict Off
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmBanks4
    Inherits System.Windows.Forms.Form

#Region " Code Win Form "

    ''' <summary>
    ''' Declared WithEvents so its position-changed and current-changed events can be handled with
    ''' Handles clauses; it stays Nothing until a binding context supplies a manager.
    ''' </summary>
    Private WithEvents bmp As BindingManagerBase
    ''' <summary>
    ''' A second binding manager with the same event wiring, so two bound lists can be navigated
    ''' separately.
    ''' </summary>
    Private WithEvents bmp1 As BindingManagerBase
    ''' <summary>
    ''' Created by a field initializer, which in Visual Basic runs right after MyBase.New and before
    ''' InitializeComponent, so the report object already exists while controls are being set up.
    ''' </summary>
    Private rpt As New rptBanks3
    ''' <summary>
    ''' Starts with no tables; it holds data only after something fills it.
    ''' </summary>
    Dim EgyDataset5Untyped As New DataSet()
    ''' <summary>
    ''' The typed dataset is also created with the form, so its tables exist before any adapter
    ''' fills them.
    ''' </summary>
    Dim ds As New EgyDataSet5

#End Region

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The order matters: base form construction, then field initializers, then
    ''' InitializeComponent, which needs the base form already in place.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, meaning Dispose was called
        ' directly rather than from the finalizer.
        If disposing Then
            ' The container can be Nothing, so it is checked before Dispose is called.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether disposing is True or False, so the form's own window and
        ' child controls are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Like every WithEvents field here, it is Nothing until assigned, and its events fire only
    ''' after that.
    ''' </summary>
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents lblCODE As System.Windows.Forms.Label
    Friend WithEvents lblLOCBANKNAME As System.Windows.Forms.Label
    Friend WithEvents lblLOCCHARGEBANK As System.Windows.Forms.Label
    Friend WithEvents lblLOCCHARGECUSTOMS As System.Windows.Forms.Label
    Friend WithEvents lblLOCCHARGESENDDOCUMENTS As System.Windows.Forms.Label
    Friend WithEvents lblLOCCHARGETRANSPORT As System.Windows.Forms.Label
    Friend WithEvents lblLOCCOMINDSTAX As System.Windows.Forms.Label
    Friend WithEvents lblLOCCURRENCY As System.Windows.Forms.Label
    Friend WithEvents lblLOCDATE As System.Windows.Forms.Label
    Friend WithEvents editCODE As System.Windows.Forms.TextBox
    Friend WithEvents editLOCBANKADDRESS As System.Windows.Forms.TextBox
    Friend WithEvents editLOCBILLOFLADING As System.Windows.Forms.TextBox
    Friend WithEvents editLOCCHARGEBANK As System.Windows.Forms.TextBox
    Friend WithEvents editLOCCHARGECUSTOMS As System.Windows.Forms.TextBox
    Friend WithEvents editLOCCHARGESENDDOCUMENTS As System.Windows.Forms.TextBox
    Friend WithEvents editLOCCHARGETRANSPORT As System.Windows.Forms.TextBox
    Friend WithEvents editLOCCOMINDSTAX As System.Windows.Forms.TextBox
    Friend WithEvents editLOCCURRENCYRATE As System.Windows.Forms.TextBox
    Friend WithEvents lblLOCENVIRONMENT As System.Windows.Forms.Label
    Friend WithEvents lblLOCNUMBER As System.Windows.Forms.Label
    Friend WithEvents lblLOCOTHERCHARGE As System.Windows.Forms.Label
    Friend WithEvents lblLOCSALESTAX As System.Windows.Forms.Label
    Friend WithEvents lblLOCSUMTOTAL As System.Windows.Forms.Label
    Friend WithEvents lblLOCTOTAL As System.Windows.Forms.Label
    Friend WithEvents lblLOCVALUEEGYPTION As System.Windows.Forms.Label
    Friend WithEvents lblSUBTOTAL As System.Windows.Forms.Label
    Friend WithEvents lblVENDERNAME As System.Windows.Forms.Label
    Friend WithEvents editLOCENVIRONMENT As System.Windows.Forms.TextBox
    Friend WithEvents editLOCNUMBER As System.Windows.Forms.TextBox
    Friend WithEvents editLOCOTHERCHARGE As System.Windows.Forms.TextBox
    Friend WithEvents editLOCPCOMINDS As System.Windows.Forms.TextBox
    Friend WithEvents editLOCPSALES As System.Windows.Forms.TextBox
    Friend WithEvents editLOCPURCHASESINVOICENUMBER As System.Windows.Forms.TextBox
    Friend WithEvents editLOCSALESTAX As System.Windows.Forms.TextBox
    Friend WithEvents editLOCSUMTOTAL As System.Windows.Forms.TextBox
    Friend WithEvents editLOCTOTAL As System.Windows.Forms.TextBox
    Friend WithEvents editLOCVALUEEGYPTION As System.Windows.Forms.TextBox
    Friend WithEvents editSUBTOTAL As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shows rows in a grid; the table style and text-box column fields below are the objects that
    ''' control which columns appear and in what format.
    ''' </summary>
    Friend WithEvents grdLETTEROFCREDITSCATEGORIES As DataGrid
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents editLOCDATE As DateTimePicker
    Friend WithEvents DataGridTableStyle1 As DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As DataGridTextBoxColumn
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents ComboBox4 As ComboBox
    ''' <summary>
    ''' Four buttons move the current position to the first, previous, next or last record.
    ''' </summary>
    Friend WithEvents btnNavNext As PinkieControls.ButtonXP
    Friend WithEvents btnNavPrev As PinkieControls.ButtonXP
    Friend WithEvents btnLast As PinkieControls.ButtonXP
    Friend WithEvents btnNavFirst As PinkieControls.ButtonXP
    Friend WithEvents btnUpdate As PinkieControls.ButtonXP
    Friend WithEvents btnCancel As PinkieControls.ButtonXP
    Friend WithEvents btnCancelAll As PinkieControls.ButtonXP
    Friend WithEvents btnDelete As PinkieControls.ButtonXP
    Friend WithEvents btnAdd As PinkieControls.ButtonXP
    Friend WithEvents lblNavLocation As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents DataGridTextBoxColumn7 As DataGridTextBoxColumn
    ''' <summary>
    ''' The adapters' commands need an open connection or one the adapter can open for itself during
    ''' Fill and Update.
    ''' </summary>
    Friend WithEvents OleDbConnection1 As OleDbConnection
    Friend WithEvents REVIEWERBUTTON As PinkieControls.ButtonXP
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    ''' <summary>
    ''' Each group of select, insert, update and delete commands is what an OleDbDataAdapter uses to
    ''' fill a table and write added, changed and deleted rows back.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As OleDbCommand
#End Region

End Class
