''' <summary>
''' Stand-in for the maker's licence server, which Register asks whether a registration key is
''' valid. That server cannot be reached here, so every key is refused.
''' </summary>
Public Class LicenceServer
    Public Function IsValidKey(ByVal key As String) As Boolean
        Return False
    End Function
End Class
