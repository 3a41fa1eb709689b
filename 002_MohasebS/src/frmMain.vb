Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Threading
Imports System.Globalization

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field becomes a property. Its setter removes Handles-clause handlers from
    ''' the old object and attaches them to the new one, so giving a field a different
    ''' ToolStripMenuItem moves its Click handling with it. While a field is Nothing, no handler
    ''' bound through it runs. Friend access lets any code in the same assembly read or replace
    ''' these items.
    ''' </summary>
    Friend WithEvents CMAIN2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMENU8 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The separators are WithEvents fields too, but a ToolStripSeparator only draws a dividing
    ''' line. Adding or removing one has no effect on which handlers are bound to the menu item
    ''' fields around it.
    ''' </summary>
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMAIN3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMENU11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator49 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator50 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator51 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator52 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator53 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMAIN4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMENU16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator54 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator55 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator56 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator57 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMAIN5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMENU20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator58 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator59 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator60 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator61 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator62 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMAIN6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMENU25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator63 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator64 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator65 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator66 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator67 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMAIN7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMENU30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator68 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMAIN8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMENU31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator69 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator70 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator71 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator72 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator73 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMAIN9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMENU36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator74 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator75 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMENU38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator76 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The order of field declarations does not affect layout. Where a separator appears depends on
    ''' the Items collection of the strip or drop-down it is added to. These consecutive separator
    ''' fields can therefore sit far apart on screen, and reordering the declarations moves nothing.
    ''' </summary>
    Friend WithEvents ToolStripSeparator77 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator78 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator79 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator80 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator81 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator82 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator83 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator84 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator85 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' These two are ToolStripButton, not ToolStripMenuItem, so they have no DropDownItems
    ''' collection. Both types derive from ToolStripItem and raise Click with the same EventHandler
    ''' signature, so one handler's Handles clause can list buttons and menu items together.
    ''' </summary>
    Friend WithEvents TBUTTON6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TBUTTON7 As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' This field is Public, so any code holding the form can overwrite it. It is Nothing until
    ''' set. VB's &amp; operator and a comparison with = "" both treat Nothing as an empty string,
    ''' but calling a member such as Length or Trim on it throws NullReferenceException.
    ''' </summary>
    Public sName1 As String

End Class
