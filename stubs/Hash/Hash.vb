' Stand-in for the outside hashing helper that ReadSw.vb calls (Hash, Hash.Provider, Data,
' Calculate, Value.ToHex); no registry serves it. It computes a real SHA1 of the text followed by
' the salt (both as UTF-8 bytes) with the framework's own SHA1; it makes no key.
Namespace Global.Hashing

    Public Class Hash

        Public Enum Provider
            SHA1
        End Enum

        Private ReadOnly mProvider As Provider
        Private mValue As Data

        Public Sub New(ByVal p As Provider)
            mProvider = p
        End Sub

        ' Hash of the data bytes followed by the salt bytes; the result is also kept in Value.
        Public Function Calculate(ByVal d As Data, ByVal salt As Data) As Data
            Dim buffer(d.Bytes.Length + salt.Bytes.Length - 1) As Byte
            d.Bytes.CopyTo(buffer, 0)
            salt.Bytes.CopyTo(buffer, d.Bytes.Length)
            Using algorithm As System.Security.Cryptography.HashAlgorithm = System.Security.Cryptography.SHA1.Create()
                mValue = New Data(algorithm.ComputeHash(buffer))
            End Using
            Return mValue
        End Function

        Public ReadOnly Property Value() As Data
            Get
                Return mValue
            End Get
        End Property

    End Class

    Public Class Data

        Private ReadOnly mBytes As Byte()

        Public Sub New(ByVal text As String)
            mBytes = System.Text.Encoding.UTF8.GetBytes(text)
        End Sub

        Public Sub New(ByVal b As Byte())
            mBytes = b
        End Sub

        Public ReadOnly Property Bytes() As Byte()
            Get
                Return mBytes
            End Get
        End Property

        ' Upper-case hexadecimal, two digits a byte, no separators.
        Public Function ToHex() As String
            Dim sb As New System.Text.StringBuilder(mBytes.Length * 2)
            For Each b As Byte In mBytes
                sb.Append(b.ToString("X2"))
            Next
            Return sb.ToString()
        End Function

    End Class

End Namespace
