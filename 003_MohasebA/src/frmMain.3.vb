Option Strict Off
Option Explicit On
Imports System
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Object
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
#End Region
End Class
