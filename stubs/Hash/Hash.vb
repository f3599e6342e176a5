' Stand-in for the maker's hashing helper that ReadSw.vb calls (Hash, Hash.Provider, Data, Calculate,
' Value.ToHex). It is part of the licence check and is not here: Calculate always throws, so every
' registration code is refused and the program stays in Demo mode.
Namespace Global.Hashing

    Public Class Hash

        Public Enum Provider
            SHA1
        End Enum

        Public Sub New(ByVal p As Provider)
        End Sub

        Public Function Calculate(ByVal d As Data, ByVal salt As Data) As Data
            Throw New NotSupportedException("The maker's hashing helper is not here: no registration code is accepted.")
        End Function

        Public ReadOnly Property Value() As Data
            Get
                Return Nothing
            End Get
        End Property

    End Class

    Public Class Data

        Public Sub New(ByVal text As String)
        End Sub

        Public Function ToHex() As String
            Return Nothing
        End Function

    End Class

End Namespace
