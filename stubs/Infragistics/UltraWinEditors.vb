' Stand-in for the Infragistics WinForms controls: the picture box (UltraWinEditors) on a PictureBox that shows
' its Image scaled down to fit, centred.

Namespace Infragistics.Win.UltraWinEditors

    Public Class UltraPictureBox
        Inherits PictureBox

        Private _borderStyle As UIElementBorderStyle = UIElementBorderStyle.Default
        Private _borderShadowColor As Color = Color.Empty

        Public Sub New()
            SizeMode = PictureBoxSizeMode.CenterImage
        End Sub

        ' Image shown (Nothing for none).
        Public Shadows Property Image() As Image
            Get
                Return MyBase.Image
            End Get
            Set(ByVal value As Image)
                MyBase.Image = value
                FitImage()
            End Set
        End Property

        Public Shadows Property BorderStyle() As UIElementBorderStyle
            Get
                Return _borderStyle
            End Get
            Set(ByVal value As UIElementBorderStyle)
                _borderStyle = value
                MyBase.BorderStyle = If(value = UIElementBorderStyle.Solid, System.Windows.Forms.BorderStyle.FixedSingle, System.Windows.Forms.BorderStyle.None)
            End Set
        End Property

        Public Property BorderShadowColor() As Color
            Get
                Return _borderShadowColor
            End Get
            Set(ByVal value As Color)
                _borderShadowColor = value
            End Set
        End Property

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            FitImage()
        End Sub

        ' A picture larger than the box is scaled down to fit; a smaller one keeps its size.
        Private Sub FitImage()
            Dim img As Image = MyBase.Image
            If img Is Nothing Then Exit Sub
            If img.Width > ClientSize.Width OrElse img.Height > ClientSize.Height Then
                SizeMode = PictureBoxSizeMode.Zoom
            Else
                SizeMode = PictureBoxSizeMode.CenterImage
            End If
        End Sub
    End Class

End Namespace
