''' <summary>
''' Dialog for editing the archive text filter held in the shared ClassMain.AppStato state. On load
''' it shows the current filter text; its buttons either clear the filter, store a new non-empty
''' one, or close without changing anything, each recording the outcome in filtroArchivioAzione
''' before the form closes.
''' </summary>
Public Class FrmFiltroNorme

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent()

    End Sub

    Dim flagannullachiusuraform As Boolean = False
    Private Sub FrmFiltroNorme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Prefills the box with the filter already stored in the shared state.
            txtFiltro.Text = ClassMain.AppStato.filtroArchivioTesto
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnMostraTutto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMostraTutto.Click
        Try
            ClassMain.AppStato.filtroArchivioTesto = ""
            ' "TUTTI" goes together with the cleared text, marking that no filter applies.
            ClassMain.AppStato.filtroArchivioAzione = "TUTTI"
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnMostraFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMostraFiltro.Click
        Try
            ' With empty text nothing is stored and the form stays open.
            If txtFiltro.Text <> "" Then
                ClassMain.AppStato.filtroArchivioTesto = txtFiltro.Text
                ClassMain.AppStato.filtroArchivioAzione = "OK"
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Try
            ' Leaves both shared filter fields as they were.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmFiltroNorme_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If flagannullachiusuraform Then
            e.Cancel = True
            ' Not reached: nothing sets the flag.
            flagannullachiusuraform = False
        End If
    End Sub

    Private Sub utcFiltroNorme_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcFiltroNorme.GotFocus
        ' Forces the first tab and moves focus to the filter box.
        Me.utcFiltroNorme.Tabs(0).Selected = True
        Me.txtFiltro.Focus()
    End Sub
End Class
