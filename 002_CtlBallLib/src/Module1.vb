''' <summary>
''' Project-wide fields; Nome starts as "Anonimo", Cognome as Nothing, Maschio False.
''' </summary>
Public Module Module1
    Public Nome As String = "Anonimo"
    Public Cognome As String
    Public Maschio As Boolean
End Module
