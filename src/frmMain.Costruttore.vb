Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Values for the uExecute argument of DwmEnableComposition: 0 turns desktop composition off
    ''' and 1 turns it on. They are instance fields, not constants, so each form holds its own copy.
    ''' </summary>
    Private DWM_EC_DISABLECOMPOSITION As Long = 0L
    Private DWM_EC_ENABLECOMPOSITION As Long = 1L

#Region " Codice generato da Progettazione Windows Form "

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because until then every
    ''' WithEvents field below is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose( ByVal disposing As Boolean )
        ' Managed components are released only on an explicit Dispose call, not from the
        ' finalizer, when they may already have been finalized.
        If disposing Then
            ' components stays Nothing when the designer added nothing that needs a container, so
            ' it is checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether disposing is True or False, so the form's own resources are
        ' always released.
        MyBase.Dispose( disposing )
    End Sub

#End Region

End Class
