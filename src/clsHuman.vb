''' <summary>
''' Holds a name, birth date and income as public fields, filled in directly or all together by the
''' three-argument constructor.
''' </summary>
Public Class clsHuman

    Public pstrName As String
    Public pdteBirth As Date
    Public plngIncome As Long

    Public Sub New()

    End Sub

    Public Sub New(ByVal strName As String, ByVal dteBirth As Date, ByVal lngIncome As Long)

        pstrName = strName
        pdteBirth = dteBirth
        plngIncome = lngIncome

    End Sub

End Class
