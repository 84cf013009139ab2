''' <summary>
''' Exposes Integer addition and subtraction as shared functions; the tests expect an
''' OverflowException when a sum leaves the Integer range.
''' </summary>
Public Class Calculadora

    Public Shared Function Somar(ByVal Parcela1 As Integer, ByVal Parcela2 As Integer) As Integer
        Return Parcela1 + Parcela2
    End Function

    Public Shared Function Subtrair(ByVal Minuendo As Integer, ByVal Subtraendo As Integer) As Integer
        Return Minuendo - Subtraendo
    End Function

End Class
