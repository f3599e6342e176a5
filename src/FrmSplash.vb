''' <summary>
''' Borderless, kept out of the taskbar; both labels start with no text.
''' </summary>
Public Class FrmSplash

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

End Class
