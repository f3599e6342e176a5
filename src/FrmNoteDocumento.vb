''' <summary>
''' Form for editing one document note, kept as the "NoteDocumento" row of the Variabili table in
''' the shared save dataset. On load it sets its size and position through ClassMain helpers, then
''' copies the stored note into the text box. OK saves the text back by updating or adding that row
''' and sending it through the data adapter. Cancel closes without touching the dataset.
''' </summary>
Public Class FrmNoteDocumento
    Inherits System.Windows.Forms.Form

    Private Sub FrmNoteDocumento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 600)

        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        Me.CaricaDati()
    End Sub
    ''' <summary>
    ''' Moving focus into the text box with the caret at the end means typing adds to the existing
    ''' note instead of replacing a selection.
    ''' </summary>
    Private Sub utcEditNoteDocumento_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditNoteDocumento.GotFocus
        txtNoteDocumento.Focus()
        txtNoteDocumento.SelectionStart = txtNoteDocumento.Text.Length()

    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Saving happens only when the check returns 1.
        If Me.ControllaDati() = 1 Then
            Me.SalvaDati()
        End If
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    Private Sub CaricaDati()
        Dim rigaVariabile As XSalvataggio.VariabiliRow

        rigaVariabile = ClassMain.dlSalvataggio.dsSalvataggio.Variabili.FindByvarVariabile("NoteDocumento")
        ' With no stored row, the text box keeps its design-time text.
        If Not (rigaVariabile Is Nothing) Then
            Me.txtNoteDocumento.Text = rigaVariabile.varValore.ToString
        End If
        Me.Text = "Modifica"
    End Sub

    Private Function ControllaDati() As Integer

        Dim Esito As Integer = 0

        Try
            Esito = 1
        Catch exc As Exception
            Esito = 0
        End Try

        Return Esito

    End Function

    Private Sub SalvaDati()

        Try
            Dim rigaVariabile As XSalvataggio.VariabiliRow


            rigaVariabile = ClassMain.dlSalvataggio.dsSalvataggio.Variabili.FindByvarVariabile("NoteDocumento")
            If Not (rigaVariabile Is Nothing) Then
                ' Comparing first keeps an unchanged row unmodified, so Update has nothing to
                ' write for it.
                If txtNoteDocumento.Text <> rigaVariabile.varValore Then rigaVariabile.varValore = txtNoteDocumento.Text
            Else
                Dim nuovaRigaVariabile As XSalvataggio.VariabiliRow
                nuovaRigaVariabile = ClassMain.dlSalvataggio.dsSalvataggio.Variabili.NewVariabiliRow
                nuovaRigaVariabile.varVariabile = "NoteDocumento"
                nuovaRigaVariabile.varValore = txtNoteDocumento.Text
                ClassMain.dlSalvataggio.dsSalvataggio.Variabili.AddVariabiliRow(nuovaRigaVariabile)
            End If

            ' Update writes the pending insert or edit, and AcceptChanges then clears the row
            ' states so the same change isn't sent again.
            ClassMain.dlSalvataggio.daVariabili.Update(ClassMain.dlSalvataggio.dsSalvataggio.Variabili)
            ClassMain.dlSalvataggio.dsSalvataggio.Variabili.AcceptChanges()

            ' The form closes only after a successful write. On an exception the error is shown
            ' and the form stays open.
            Me.Close()
        Catch exc As Exception
            MessageBox.Show(exc.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

End Class
