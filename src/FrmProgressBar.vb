''' <summary>
''' With no control box, only the calling code can close this window.
''' </summary>
Public Class FrmProgressBar
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form
        InitializeComponent()

    End Sub

#End Region

End Class
