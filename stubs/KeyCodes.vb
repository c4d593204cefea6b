' Stand-in for the licensing library behind TrialMode's key check, which can't be had here.
' It refuses every key: no key validates and no feature bits are given, so the trial stays in force.
Public Module KeyCodes

    Public Function ValidateKeyCode(ByVal hexKey As String, ByVal userName As Object, ByVal productName As String) As Boolean
        Return False
    End Function

    Public Function ExtractKeyFBits(ByVal hexKey As String, ByVal userName As Object, ByVal productName As String) As Integer
        Return 0
    End Function

End Module
