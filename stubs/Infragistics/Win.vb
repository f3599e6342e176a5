' Stand-in for the Infragistics WinForms controls: the common types of Infragistics.Win (enums and the appearance
' object) that the program and the other stand-in namespaces use. Appearance-only settings keep their value.

Namespace Infragistics.Win

    Public Enum DefaultableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum EmbeddableElementDisplayStyle
        [Default] = 0
        Standard = 1
    End Enum

    Public Enum UIElementBorderStyle
        [Default] = 0
        Solid = 2
    End Enum

    ' Colours and image of an element. Image is an index into the owner's ImageList or an Image.
    Public Class Appearance
        Private _backColor As Color = Color.Empty
        Private _image As Object

        Public Event PropertyChanged As EventHandler

        Public Property BackColor() As Color
            Get
                Return _backColor
            End Get
            Set(ByVal value As Color)
                _backColor = value
                RaiseEvent PropertyChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Image() As Object
            Get
                Return _image
            End Get
            Set(ByVal value As Object)
                _image = value
                RaiseEvent PropertyChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

End Namespace

Namespace Infragistics.Shared
    ' Imported by the program; nothing in it is used.
    Friend Class SharedNamespaceMarker
    End Class
End Namespace
