' Stand-in for the PinkieControls library (its XP-style ButtonXP), which no registry here serves.
' A plain Windows Forms button with the members the screens set: the scheme only tints the back
' colour, the hint is a tool tip and the text colour is the fore colour.

Namespace PinkieControls

    Public Class ButtonXP
        Inherits System.Windows.Forms.Button

        Public Enum Schemes
            Blue
            Lavender
            Silver
        End Enum

        Private mScheme As Schemes = Schemes.Blue
        Private mDefaultScheme As Boolean
        Private mHint As String = ""
        Private tip As ToolTip

        ''' <summary>
        ''' The colour set of the button; it shows as the back colour while DefaultScheme is True.
        ''' </summary>
        Public Property Scheme() As Schemes
            Get
                Return mScheme
            End Get
            Set(ByVal value As Schemes)
                mScheme = value
                ApplyScheme()
            End Set
        End Property

        ''' <summary>
        ''' True: the button takes the colours of its scheme. False: it keeps the BackColor given.
        ''' </summary>
        Public Property DefaultScheme() As Boolean
            Get
                Return mDefaultScheme
            End Get
            Set(ByVal value As Boolean)
                mDefaultScheme = value
                ApplyScheme()
            End Set
        End Property

        ''' <summary>
        ''' Shown as a tool tip while the mouse rests on the button; an empty hint shows none.
        ''' </summary>
        Public Property Hint() As String
            Get
                Return mHint
            End Get
            Set(ByVal value As String)
                mHint = value
                If tip Is Nothing AndAlso Len(value) > 0 Then tip = New ToolTip
                If tip IsNot Nothing Then tip.SetToolTip(Me, value)
            End Set
        End Property

        Public Property TextColor() As Color
            Get
                Return ForeColor
            End Get
            Set(ByVal value As Color)
                ForeColor = value
            End Set
        End Property

        Private Sub ApplyScheme()
            If Not mDefaultScheme Then Exit Sub
            Select Case mScheme
                Case Schemes.Silver
                    BackColor = Color.Gainsboro
                Case Schemes.Lavender
                    BackColor = Color.Lavender
                Case Else
                    BackColor = Color.LightSteelBlue
            End Select
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso tip IsNot Nothing Then tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
