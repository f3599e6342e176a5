''' <summary>
''' Shows the three assessment comment texts (conformity, non-conformity, non-applicability) stored
''' for the selected element, and copies them to the clipboard as one tagged record. On load, the
''' form sizes and places itself from user preferences, gives the three boxes the preferred font,
''' and then fills them from the saved assessment table. The copy button builds a StrClipboard
''' record from the type tag and the three texts and passes it to SetCD, which reports failure with
''' False.
''' </summary>
Public Class FrmShowArCommento

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' When True, the next close attempt is cancelled and the flag is cleared, so it blocks a
    ''' single close.
    ''' </summary>
    Private flagannullachiusuraform As Boolean = False
    ''' <summary>
    ''' Written to cliTipo as the record's type tag; the copy step also escapes this same string
    ''' inside each text.
    ''' </summary>
    Private tipoCopiaIncolla As String = "#DSVF3A"

    Private Sub FrmShowArCommento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Width and height are resized within the designer's minimum and maximum before
        ' positioning, because the position calls take the new size.
        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)
        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)


        'applica le preferenze utente
        Dim f As Font
        ' One font object is assigned to all three boxes.
        f = CreaFontdaPreferenze()
        txtConformita.Font = f
        txtNonApplicabilita.Font = f
        txtNonConformita.Font = f

        ' Data loads last, after layout and fonts are set.
        CaricaDati()
    End Sub

    ''' <summary>
    ''' Nothing sets the flag, so this check cancels no close.
    ''' </summary>
    Private Sub FrmShowArCommento_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If flagannullachiusuraform = True Then
            e.Cancel = True
            flagannullachiusuraform = False
        End If
    End Sub

    Private Sub btnChiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Me.Close()
    End Sub

    Private Sub CaricaDati()
        Dim ar As XSalvataggio.ArValutazioneAssistitaRow
        ' When no row matches the selected element, all three boxes stay empty.
        ar = dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.FindBycomCodice _
                                                        (ElementoSelezionato.eleComma)
        If Not ar Is Nothing Then
            txtConformita.Text = ar.araCO
            txtNonConformita.Text = ar.araNC
            txtNonApplicabilita.Text = ar.araNA
        End If
    End Sub

    Private Sub btnCopiaTutto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopiaTutto.Click
        CopiaTutto()
    End Sub

    Private Sub CopiaTutto()

        Dim st As StrClipboard
        Dim flagc As Boolean

        Try

            ' Slots 01 to 03 follow the tab order: non-conformities, conformity,
            ' non-applicability.
            st.cliTipo = Me.tipoCopiaIncolla
            ' Every marker inside the text gains a leading space, so "x#DSVF3A" becomes "x
            ' #DSVF3A".
            st.cliTesto01 = Replace(txtNonConformita.Text, Me.tipoCopiaIncolla, " " + Me.tipoCopiaIncolla)
            st.cliTesto02 = Replace(txtConformita.Text, Me.tipoCopiaIncolla, " " + Me.tipoCopiaIncolla)
            st.cliTesto03 = Replace(txtNonApplicabilita.Text, Me.tipoCopiaIncolla, " " + Me.tipoCopiaIncolla)

            ' A False result brings up a warning, while any exception raised while building or
            ' storing the record goes to the Catch, which shows its full text.
            flagc = SetCD(st)
            If Not flagc Then
                MessageBox.Show("Impossibile copiare negli appunti.", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
