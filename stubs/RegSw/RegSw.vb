' Stand-in for the maker's hardware-key licence check (namespace RegSw). The key and its reader
' are not here, so IsSoftwareRegistered always refuses and the program stays in Demo mode.
Namespace Global.RegSw

    Public Class RegSw

        Public Function IsSoftwareRegistered(ByVal userSerial As String, ByVal swSerial As String, ByVal swName As String, _
                                             ByVal versionMajor As String, ByVal versionMinor As String, ByVal check As Boolean) As Boolean
            Return False
        End Function

    End Class

End Namespace
