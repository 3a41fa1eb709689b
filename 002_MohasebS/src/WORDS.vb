''' <summary>
''' Module1's amount in words for MohasebA's invoice screens, which see only MohasebS's public classes.
''' </summary>
Public Class WORDS
    Public Shared Function CALSATRO(ByVal CALSATRO1 As Decimal, ByVal CALSATRO2 As String) As String
        Return Module1.CALSATRO(CALSATRO1, CALSATRO2)
    End Function
End Class
