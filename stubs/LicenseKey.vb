' Stand-in for the maker's licence key check, which is not part of this source and can't be had.
' It refuses every key, so the program always runs as a trial; it is no key algorithm.
Friend Module LicenseKeyCheck
    Public Function IsValidLicenseKey(ByVal Key As String, ByVal BoardID As String) As Boolean
        Return False
    End Function
End Module
