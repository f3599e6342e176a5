' Stand-in for the Jet OLE DB provider handing work to SQLite: command parameters. They are bound to the "?"
' placeholders by position; a parameter with a declared OleDbType hands its value over as that type.

Imports System.Data.Common

Namespace Global.System.Data.OleDb

    ' The OLE DB type codes the program declares.
    Public Enum OleDbType
        ''' <summary>
        ''' This enum has only these three members; the real OleDbType has many more codes, with
        ''' these same values for Integer, Boolean and VarWChar.
        ''' </summary>
        [Integer] = 3
        [Boolean] = 11
        VarWChar = 202
    End Enum

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Private _oleDbType As OleDbType = OleDbType.VarWChar
        Private _typeSet As Boolean
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _isNullable As Boolean
        Private _parameterName As String = ""
        Private _size As Integer
        Private _precision As Byte
        Private _scale As Byte
        Private _sourceColumn As String = ""
        Private _sourceColumnNullMapping As Boolean
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            _parameterName = If(name, "")
            _value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            _parameterName = If(name, "")
            OleDbType = dataType
            _size = size
            _sourceColumn = If(srcColumn, "")
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer,
                       ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte,
                       ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion,
                       ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            _direction = direction
            _isNullable = isNullable
            _precision = precision
            _scale = scale
            _sourceVersion = srcVersion
            _value = value
        End Sub

        Public Property OleDbType As OleDbType
            Get
                ' Until a type is set, the type is inferred from the value: an Integer gives
                ' Integer, a Boolean gives Boolean, and anything else gives VarWChar, such as a
                ' Double, a Date or Nothing. The real OleDbParameter infers a matching OleDbType
                ' instead, such as Double for a Double or DBTimeStamp for a Date.
                If Not _typeSet Then Return InferType(_value)
                Return _oleDbType
            End Get
            Set(ByVal value As OleDbType)
                _oleDbType = value
                _typeSet = True
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Select Case OleDbType
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                ' Only Int32, Boolean and String are accepted here, and any other DbType throws
                ' ArgumentException. The real OleDbParameter maps every DbType to an OleDbType.
                Select Case value
                    Case DbType.Int32 : OleDbType = OleDbType.Integer
                    Case DbType.Boolean : OleDbType = OleDbType.Boolean
                    Case DbType.String : OleDbType = OleDbType.VarWChar
                    Case Else : Throw New ArgumentException("No OleDbType of this stand-in matches DbType " & value.ToString() & ".")
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _typeSet = False
        End Sub

        Public Overrides Property Direction As ParameterDirection
            Get
                Return _direction
            End Get
            Set(ByVal value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean
            Get
                Return _isNullable
            End Get
            Set(ByVal value As Boolean)
                _isNullable = value
            End Set
        End Property

        Public Overrides Property ParameterName As String
            Get
                Return _parameterName
            End Get
            Set(ByVal value As String)
                _parameterName = If(value, "")
            End Set
        End Property

        Public Overrides Property Size As Integer
            Get
                Return _size
            End Get
            Set(ByVal value As Integer)
                _size = value
            End Set
        End Property

        Public Overrides Property Precision As Byte
            Get
                Return _precision
            End Get
            Set(ByVal value As Byte)
                _precision = value
            End Set
        End Property

        Public Overrides Property Scale As Byte
            Get
                Return _scale
            End Get
            Set(ByVal value As Byte)
                _scale = value
            End Set
        End Property

        Public Overrides Property SourceColumn As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean
            Get
                Return _sourceColumnNullMapping
            End Get
            Set(ByVal value As Boolean)
                _sourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
            End Set
        End Property

        ' The value handed to SQLite: DBNull for none, otherwise converted to the declared type; a Yes/No value is
        ' stored as Jet stores it, -1 for True and 0 for False.
        Friend Function BoundValue() As Object
            If _value Is Nothing OrElse TypeOf _value Is DBNull Then Return DBNull.Value
            Dim result As Object = _value
            If _typeSet Then
                Select Case _oleDbType
                    Case OleDbType.Integer : result = Convert.ToInt32(_value, Globalization.CultureInfo.InvariantCulture)
                    Case OleDbType.Boolean : result = Convert.ToBoolean(_value, Globalization.CultureInfo.InvariantCulture)
                    Case Else : result = Convert.ToString(_value, Globalization.CultureInfo.InvariantCulture)
                End Select
            End If
            If TypeOf result Is Boolean Then Return If(DirectCast(result, Boolean), -1, 0)
            Return result
        End Function

        Private Shared Function InferType(ByVal value As Object) As OleDbType
            If TypeOf value Is Integer Then Return OleDbType.Integer
            If TypeOf value Is Boolean Then Return OleDbType.Boolean
            Return OleDbType.VarWChar
        End Function

    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)()
        Private ReadOnly _syncRoot As New Object()

        Friend Sub New()
        End Sub

        ''' <summary>
        ''' Only Nothing is refused here. The real collection also throws ArgumentException when the
        ''' parameter already belongs to this or another OleDbParameterCollection.
        ''' </summary>
        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            If value Is Nothing Then Throw New ArgumentNullException(NameOf(value))
            _items.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                Return _items(CheckedIndexOf(parameterName))
            End Get
            Set(ByVal value As OleDbParameter)
                _items(CheckedIndexOf(parameterName)) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _syncRoot
            End Get
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            Add(DirectCast(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(DirectCast(value, OleDbParameter))
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            DirectCast(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        ' By name, ignoring case.
        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            ' Insert, AddRange and SetParameter accept Nothing without a check. The real
            ' collection throws ArgumentNullException for a null parameter.
            _items.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(DirectCast(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(CheckedIndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(CheckedIndexOf(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(CheckedIndexOf(parameterName)) = DirectCast(value, OleDbParameter)
        End Sub

        Private Function CheckedIndexOf(ByVal parameterName As String) As Integer
            Dim index As Integer = IndexOf(parameterName)
            If index < 0 Then Throw New IndexOutOfRangeException("No OleDbParameter named '" & parameterName & "' is in this collection.")
            Return index
        End Function

    End Class

End Namespace
