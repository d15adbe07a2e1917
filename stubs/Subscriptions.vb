' Stand-in for the maker's licence server, which is not part of this project and cannot be had
' here: it always refuses, so every subscription counts as expired.
Public NotInheritable Class Subscriptions
    Public Shared Function IsActive(feature As String) As Boolean
        Return False
    End Function
End Class
