' Stand-in for the Infragistics WinForms controls: the status bar (UltraWinStatusBar) on a StatusStrip whose Text
' is shown in its label.

Namespace Infragistics.Win.UltraWinStatusBar

    Public Class UltraStatusBar
        Inherits StatusStrip

        Private ReadOnly _label As New ToolStripStatusLabel()

        Public Sub New()
            _label.Spring = True
            _label.TextAlign = ContentAlignment.MiddleLeft
            Items.Add(_label)
        End Sub

        Public Overrides Property Text() As String
            Get
                Return _label.Text
            End Get
            Set(ByVal value As String)
                _label.Text = value
            End Set
        End Property
    End Class

End Namespace
