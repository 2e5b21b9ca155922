' STAND-IN: the maker's registration service, which cannot be had here. It refuses every user
' name and serial number, so no copy becomes registered through it.
Friend Class RegistrationService

    Public Shared Function IsValid(ByVal UserName As String, ByVal SerialNumber As String) As Boolean
        Return False
    End Function

End Class
