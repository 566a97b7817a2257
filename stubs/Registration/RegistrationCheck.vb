' Stand-in for the vendor's registration check, which can't be had here: it checks a registration
' key against the company's name. This stand-in refuses every key.
Public Module RegistrationCheck

    ' True when the key registers the company's copy; here, never.
    Public Function KeyAccepted(ByVal Company As String, ByVal RegKey As String) As Boolean
        Return False
    End Function
End Module
