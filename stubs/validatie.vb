' STAND-IN. The licence check of Excel2King (its key algorithm) is not part of these sources.
' This stand-in always refuses: it holds no key and no rule that accepts one, so no licence passes.
Public Module validatie

    Public Function ValidateLicense(ByVal licentiecode As String, ByVal klantnaam As String) As Boolean
        Return False
    End Function

End Module
