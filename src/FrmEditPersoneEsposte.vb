''' <summary>
''' Collects a number and a category for an exposed person, and stores them in shared application
''' state as the number, a space and a two-letter code. On load the category list is filled with
''' five fixed entries. OK runs the validation and saves only when it returns 1. Saving then closes
''' the form, and Cancel closes it without storing anything.
''' </summary>
Public Class FrmEditPersoneEsposte
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

#End Region

    ''' <summary>
    ''' Stays True until the tab control first receives focus, so focus is moved to the number box
    ''' only once.
    ''' </summary>
    Private flagprimofocus As Boolean = True

    Private Sub FrmEditPersoneEsposte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            PopolaComboPersoneEsposte()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try

            If ControllaDati() = 1 Then
                SalvaDati()
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    Private Sub utcEditPersoneEsposte_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditPersoneEsposte.GotFocus
        Try
            ' On the first focus only, focus goes to txtNumero with the caret at the start and
            ' nothing selected. Later focus events leave focus where the user put it.
            If flagprimofocus Then
                flagprimofocus = False
                txtNumero.Focus()
                txtNumero.SelectionStart = 0
                txtNumero.SelectionLength = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PopolaComboPersoneEsposte()
        Try

            ' Clearing first stops a repeated call from adding the entries twice. These texts must
            ' match the Case labels in SalvaDati exactly, or no value is stored.
            cboTipologia.Items.Clear()
            cboTipologia.Items.Add("OG - Operatore Generico")
            cboTipologia.Items.Add("OC - Operatore Conduttore")
            cboTipologia.Items.Add("OE - Operatore Elettrico")
            cboTipologia.Items.Add("OM - Operatore Meccanico")
            cboTipologia.Items.Add("TS - Tecnico Specializzato")

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns 1 only when both fields are non-empty, and 0 otherwise. Each empty field shows its
    ''' own error box, so when both are empty the user sees two messages in turn.
    ''' </summary>
    Private Function ControllaDati() As Integer
        ' funzione che controlla l'integrita dei dati 
        Const strMsgError As String = "Valore non valido per il campo "
        ' Counts the filled fields, and only a count of 2 passes.
        Dim controllocampi As Integer = 0

        Try

            ' campo numero
            If txtNumero.Text = "" Then
                MessageBox.Show(strMsgError & "Numero", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                controllocampi = controllocampi + 1
            End If

            ' campo tipologia
            If cboTipologia.Text = "" Then
                MessageBox.Show(strMsgError & "Tipologia", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                controllocampi = controllocampi + 1
            End If

            ' verifica se la coppia di dati è corretta
            If controllocampi = 2 Then
                ' caso di dati corretti
                Return 1
            End If

        Catch ex As Exception
            Return 0
        End Try

        Return 0
    End Function

    Private Sub SalvaDati()
        Try

            ' For example, number "12" with "OE - Operatore Elettrico" stores "12 OE". A text
            ' matching no Case leaves personaEsposta unchanged, but the form still closes.
            Select Case cboTipologia.Text
                Case "OG - Operatore Generico"
                    ClassMain.AppStato.personaEsposta = txtNumero.Text & " OG"
                Case "OC - Operatore Conduttore"
                    ClassMain.AppStato.personaEsposta = txtNumero.Text & " OC"
                Case "OE - Operatore Elettrico"
                    ClassMain.AppStato.personaEsposta = txtNumero.Text & " OE"
                Case "OM - Operatore Meccanico"
                    ClassMain.AppStato.personaEsposta = txtNumero.Text & " OM"
                Case "TS - Tecnico Specializzato"
                    ClassMain.AppStato.personaEsposta = txtNumero.Text & " TS"
            End Select

            ' The form closes only after the assignment, so an exception while storing skips the
            ' Close.
            Me.Close()

        Catch ex As Exception
        End Try
    End Sub

End Class
