''' <summary>
''' Lets the user choose one of three file types and hands the choice to ClassMain. On load, the
''' combo is filled and set to ClassMain's current description. Pressing OK turns the selected text
''' into a one-letter code, passes it to ClassMain.ImpostaTipologiaFile and closes the form. Errors
''' during load, focus handling and OK are ignored without any message.
''' </summary>
Public Class FrmEditTipologiaFile
    ''' <summary>
    ''' Makes the focus redirect to cboTipologia happen only on the first GotFocus of
    ''' utcEditTipologiaFile.
    ''' </summary>
    Dim flagprimofocus As Boolean = True

    Private Sub FrmEditTipologiaFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            PopolaComboTipologia()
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

    Private Sub utcEditTipologiaFile_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditTipologiaFile.GotFocus
        Try
            If flagprimofocus = True Then
                ' Cleared before moving focus, so later GotFocus events leave focus where the user
                ' puts it.
                flagprimofocus = False
                Me.cboTipologia.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    'POPOLA COMBO Tipologia
    Private Sub PopolaComboTipologia()
        Try
            cboTipologia.Items.Clear()
            cboTipologia.Items.Add("Macchina")
            cboTipologia.Items.Add("Gruppo")
            cboTipologia.Items.Add("Ciclo di vita")
            ' This selects the matching item only when the stored description equals one of the
            ' three strings exactly.
            cboTipologia.Text = ClassMain.RecuperaTipologiaFileDescrizione()
        Catch ex As Exception

        End Try
    End Sub

    'Controlla presenza dati Tipologia
    Private Function ControllaDati() As Integer
        Dim ret As Integer = 0
        Dim i As Integer = 0
        Try
            ret = 1
        Catch ex As Exception
            ret = 0
        End Try
        Return ret
    End Function

    'Salva dati Tipologia
    Private Sub SalvaDati()
        Try
            Dim tipo As String = ""
            ' The match is exact, so "Gruppo" gives "G", while any other text leaves tipo empty
            ' and the empty code is still saved.
            Select Case cboTipologia.Text
                Case "Macchina"
                    tipo = "M"
                Case "Gruppo"
                    tipo = "G"
                Case "Ciclo di vita"
                    tipo = "C"
            End Select
            ClassMain.ImpostaTipologiaFile(tipo)
            Me.Close()
        Catch ex As Exception
            ' When saving fails the form stays open, because Close is skipped.
            MessageBox.Show(ex.Message, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
