Imports Hashing

Public Class ReadSw

    Private lRegName As String = ""
    Private lSwName As String = ""
    Private lSwMaVer As String = ""
    Private lSN As String = ""
    Private lHashingKey As String = ""
    ''' <summary>
    ''' Holds the letters A to Z at indices 0 to 25 once FilltsArr runs, and every constructor calls
    ''' it before any check.
    ''' </summary>
    Private tsArr(26) As Char
    ''' <summary>
    ''' Set only when the four-argument VerifySN finds a match; otherwise it stays Nothing.
    ''' </summary>
    Private TipoSw As Char = Nothing
    ''' <summary>
    ''' Keeps the message of the last exception caught while hashing, and ERRstate exposes it.
    ''' </summary>
    Private errX As String = ""

    'costruttore che serve per lo verify 
    'del seriale legato al nome Sw
    Public Sub New(ByVal RegName As String, ByVal SwName As String, ByVal SwMaVer As String, ByVal SN As String)
        lRegName = RegName
        lSwName = SwName
        lSwMaVer = SwMaVer
        lSN = SN
        FilltsArr()
    End Sub

    Public Sub New(ByVal RegName As String, ByVal HashingKey As String, ByVal SN As String)
        lRegName = RegName
        lHashingKey = HashingKey
        lSN = SN
        FilltsArr()
    End Sub

    'costruttore con per i successivi controlli di SN
    Public Sub New()
        FilltsArr()
    End Sub

    ''' <summary>
    ''' Checks the stored serial: the SHA1 of lRegName is calculated with lHashingKey when that is
    ''' not empty, otherwise with lSwName followed by lSwMaVer, and the hex text is compared with
    ''' lSN.
    ''' </summary>
    Private Function CompareSN() As Boolean
        Dim h As Hash = New Hash(Hash.Provider.SHA1)
        Dim theData As Data = New Data(lRegName)
        Try
            If lHashingKey <> "" Then
                Dim SwDt As Data = New Data(lHashingKey)
                h.Calculate(theData, SwDt)
            Else
                Dim SwDt As Data = New Data(lSwName & lSwMaVer)
                h.Calculate(theData, SwDt)
            End If
        Catch ex As Exception
            errX = ex.Message
            Return ""
        End Try

        If String.Compare(lSN, "-") > 0 Then lSN = lSN.Replace("-", "")
        If h.Value.ToHex() = lSN Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function CompareSN(ByVal RegName As String, ByVal SwName As String, ByVal SwMaVer As String, ByVal SN As String) As Boolean

        Dim h As Hash = New Hash(Hash.Provider.SHA1)
        Dim theData As Data = New Data(RegName)


        ' Tries each letter from A to Z after the name and version, so SwName "App" with SwMaVer
        ' "2" tries "App2A", then "App2B" and so on, until the hex hash equals SN.
        For k = 0 To 25

            Dim SwDt As Data = New Data(SwName & SwMaVer & tsArr(k))

            Try
                h.Calculate(theData, SwDt)
            Catch ex As Exception
                errX = ex.Message
                Return False
            End Try

            ' Dashes are removed so that a serial written in groups can be compared with the plain
            ' hex text.
            If SN.IndexOf("-") > 0 Then SN = SN.Replace("-", "")
            If h.Value.ToHex = SN Then
                ' The letter that matched records the software type, which getTipoSw returns.
                TipoSw = tsArr(k)
                Return True
            End If
        Next
        ' Reached only when none of the 26 letters gave a match.
        Return False
    End Function

    Public ReadOnly Property VerifySN() As Boolean
        Get
            Return Me.CompareSN()
        End Get
    End Property

    Public ReadOnly Property VerifySN(ByVal RegName As String, ByVal SwName As String, ByVal SwMaVer As String, ByVal SN As String) As Boolean
        Get
            Return Me.CompareSN(RegName, SwName, SwMaVer, SN)
        End Get
    End Property


    Public ReadOnly Property getTipoSw() As Char
        Get
            Return TipoSw
        End Get
    End Property

    ''' <summary>
    ''' Chr(65) is "A", so k from 0 to 25 gives the letters A to Z.
    ''' </summary>
    Private Sub FilltsArr()
        For k = 0 To 25
            tsArr(k) = Chr(65 + k)
        Next
    End Sub

    Public ReadOnly Property ERRstate() As String
        Get
            Return errX
        End Get
    End Property


End Class
