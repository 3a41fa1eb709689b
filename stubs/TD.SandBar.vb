' Stand-in for the TD.SandBar library (its MenuBar), which no registry here serves. MohasebA's
' frmMain places an empty menu bar and gives it an id and its owner form; nothing more is used.

Namespace TD.SandBar

    Public Class MenuBar
        Inherits System.Windows.Forms.Control

        Public Property Guid() As System.Guid

        ''' <summary>
        ''' The form whose menus the bar belongs to.
        ''' </summary>
        Public Property OwnerForm() As System.Windows.Forms.Form

    End Class

End Namespace
