Option Strict Off
Option Explicit On
Imports PinkieControls
Imports ADODB

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
End Class
