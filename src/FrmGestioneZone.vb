''' <summary>
''' Edits one zone record in the shared GestioneZone table of dlSalvataggio.dsSalvataggio, chosen by
''' AppStato.gzId: -1 means a new record and a positive id means an existing one. On load the form
''' is sized and placed, and then CaricaDati fills the fields. OK runs ControllaDati, and only a
''' result of 1 leads to SalvaDati. SalvaDati writes the fields back to the row, sends the table
''' through the data adapter and closes the form.
''' </summary>
Public Class FrmGestioneZone
    Dim flagprimofocus As Boolean = True

    Private Sub FrmGestioneZone_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ridimensiono e riposiziono la finestra in base alle preferenze
        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 600)
        ' Positioning uses the width and height just set, so it has to follow the resize.
        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)

        CaricaDati()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If ControllaDati() = 1 Then SalvaDati()
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    Private Sub CaricaDati()
        ' Any id of 0, or below -1, matches neither branch, so the fields stay as designed and the
        ' title is unchanged.
        If AppStato.gzId = -1 Then
            txtOrdine.Text = getMaxOrdine.ToString
            txtDescrizione.Text = ""
            txtNote.Text = ""
            txtCodice.Text = ""
            Me.Text = "Nuovo"
        End If
        If AppStato.gzId > 0 Then
            Dim row As XSalvataggio.GestioneZoneRow = dlSalvataggio.dsSalvataggio.GestioneZone.FindBygzId(AppStato.gzId)
            ' If the id is not found, the fields keep their designer values, but the title still
            ' becomes Modifica.
            If Not row Is Nothing Then
                txtOrdine.Text = row.gzOrdine.ToString
                txtDescrizione.Text = row.gzDescrizione
                txtNote.Text = row.gzNoteUtente
                txtCodice.Text = row.gzCodice
            End If
            Me.Text = "Modifica"
        End If
    End Sub

    Private Function getMaxOrdine() As Integer
        Dim ordine As Integer = 0

        Try
            ' Takes the largest existing order and adds the step from preferences. For example,
            ' orders 10, 20 and 30 with a step of 10 give 40, and an empty table gives just the
            ' step.
            For conta As Integer = 0 To dlSalvataggio.dsSalvataggio.GestioneZone.Rows.Count - 1
                If CType(dlSalvataggio.dsSalvataggio.GestioneZone(conta)("gzOrdine"), Integer) > ordine Then
                    ordine = CType(dlSalvataggio.dsSalvataggio.GestioneZone(conta)("gzOrdine"), Integer)
                End If
            Next

            ordine = ordine + AppPreferenze.incrOrdine
        Catch ex As Exception
            ' Any failure while reading, such as a value that cannot be cast, falls back to 0.
            ordine = 0
        End Try

        Return ordine
    End Function

    Private Function ControllaDati() As Integer
        Dim risp As Integer = 0
        Try
            If Not isNumeric(txtOrdine.Text) Then
                MessageBox.Show("Valore non valido per il campo Ordine", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ' Leaves risp at 0, so the caller does not save.
                Exit Try
            End If
            ' Drops any fraction, so "12.7" becomes "12" and the later Integer.Parse calls accept
            ' it. A parse exception here returns 0 without a message.
            txtOrdine.Text = Decimal.Truncate(Decimal.Parse(txtOrdine.Text)).ToString

            risp = 1
        Catch ex As Exception
            risp = 0
        End Try

        Return risp
    End Function

    Private Sub SalvaDati()
        Try
            ' Aggiunta
            If AppStato.gzId = -1 Then
                Dim row As XSalvataggio.GestioneZoneRow
                row = dlSalvataggio.dsSalvataggio.GestioneZone.NewGestioneZoneRow()

                row.gzOrdine = Integer.Parse(txtOrdine.Text)
                row.gzDescrizione = txtDescrizione.Text
                row.gzNoteUtente = txtNote.Text
                row.gzCodice = txtCodice.Text

                dlSalvataggio.dsSalvataggio.GestioneZone.AddGestioneZoneRow(row)
                ClassMain.AggiornaORipristina(dlSalvataggio.daGestioneZone, dlSalvataggio.dsSalvataggio.GestioneZone, row)
                dlSalvataggio.dsSalvataggio.GestioneZone.AcceptChanges()

                ' Because gzId now holds the new row's id, the edit block below also runs on that
                ' same row.
                AppStato.gzId = row.gzId
            End If
            ' Modifica
            If AppStato.gzId > 0 Then
                Dim row As XSalvataggio.GestioneZoneRow = dlSalvataggio.dsSalvataggio.GestioneZone.FindBygzId(AppStato.gzId)
                If Not row Is Nothing Then
                    ' Only values that differ from the stored ones are assigned.
                    If Not CType(Integer.Parse(txtOrdine.Text), Integer) = row.gzOrdine Then row.gzOrdine = Integer.Parse(txtOrdine.Text)
                    If Not txtCodice.Text = row.gzCodice Then row.gzCodice = txtCodice.Text
                    If Not txtDescrizione.Text = row.gzDescrizione Then row.gzDescrizione = txtDescrizione.Text
                    If Not txtNote.Text = row.gzNoteUtente Then row.gzNoteUtente = txtNote.Text
                End If
                ' Sends every pending change in the table through the adapter, and then
                ' AcceptChanges marks the changes as committed.
                dlSalvataggio.daGestioneZone.Update(dlSalvataggio.dsSalvataggio.GestioneZone)
                dlSalvataggio.dsSalvataggio.GestioneZone.AcceptChanges()
            End If

            ' Reached only when nothing threw. On an error, the message is shown and the form
            ' stays open.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
