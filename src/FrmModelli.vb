''' <summary>
''' Dialog for creating or editing one record of the Modelli table in the shared ClassMain dataset,
''' with fields for order, description, notes and code. ClassMain.AppStato.moId chooses the mode: -1
''' means a new record, a positive value means edit the row with that key. On load the form is sized
''' and placed, then the fields are filled either with defaults or from the existing row. OK
''' validates the order field first and saves only if it passes. Saving writes through the
''' dlSalvataggio adapter, stores the new key back into AppStato.moId, and closes the form only on
''' success.
''' </summary>
Public Class FrmModelli

    Private Sub FrmModelli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Width and height are set before Left and Top, because the position calls take the final
        ' size.
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 600)

        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        CaricaDati()
    End Sub

    Private flagprimofocus As Boolean = True

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim retOk As Integer
        retOk = ControllaDati()

        ' ControllaDati returns 1 only when the order value is numeric; otherwise its error
        ' message has been shown and the form stays open for correction.
        If retOk = 1 Then
            SalvaDati()
        End If
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    Private Sub CaricaDati()
        ' Only -1 and positive ids are handled; for 0 or other negatives neither branch runs, so
        ' the fields and title keep their designer values.
        If ClassMain.AppStato.moId = -1 Then
            'Se è un nuovo record metto le descrizioni vuote
            'metto i campi di default
            txtOrdine.Text = getMaxOrdine.ToString
            txtDescrizione.Text = ""
            txtNote.Text = ""
            txtCodice.Text = ""

            Me.Text = "Nuovo"

        End If

        If ClassMain.AppStato.moId > 0 Then
            Dim riga As XSalvataggio.ModelliRow

            ' If no row has this key, FindBymoId gives Nothing, the fields stay as they are, and
            ' the title still becomes "Modifica".
            riga = ClassMain.dlSalvataggio.dsSalvataggio.Modelli.FindBymoId(ClassMain.AppStato.moId)

            If Not riga Is Nothing Then
                txtOrdine.Text = riga.moOrdine.ToString
                txtDescrizione.Text = riga.moDescrizione
                txtNote.Text = riga.moNoteUtente
                txtCodice.Text = riga.moCodice
            End If

            Me.Text = "Modifica"

        End If
    End Sub

    ''' <summary>
    ''' Proposes the next order value as the highest existing moOrdine plus the preference
    ''' increment, e.g. rows 10, 30, 20 with increment 10 give 40. An empty table gives just the
    ''' increment, and any error while reading, such as a value that CInt cannot convert, gives 0.
    ''' </summary>
    Private Function getMaxOrdine() As Integer
        Dim max As Integer = 0
        Dim i As Integer
        Try
            For i = 0 To ClassMain.dlSalvataggio.dsSalvataggio.Modelli.Rows.Count - 1
                If CInt(ClassMain.dlSalvataggio.dsSalvataggio.Modelli.Rows(i).Item("moOrdine")) > max Then
                    max = CInt(ClassMain.dlSalvataggio.dsSalvataggio.Modelli.Rows(i).Item("moOrdine"))
                End If
            Next

            max = max + ClassMain.AppPreferenze.incrOrdine

            Return max
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Function ControllaDati() As Integer
        Dim ris As Integer = 0
        Try
            If Not ClassMain.isNumeric(txtOrdine.Text) Then
                MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Try
            Else
                ' Truncating drops any fraction ("12.7" becomes "12", "-3.9" becomes "-3") so the
                ' Int32.Parse calls in SalvaDati get a whole number; a value isNumeric accepts but
                ' Decimal.Parse rejects is caught below.
                txtOrdine.Text = Decimal.Truncate(Decimal.Parse(txtOrdine.Text)).ToString
            End If

            ris = 1
        Catch ex As Exception
            MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ris = 0
        End Try
        Return ris
    End Function

    Private Sub SalvaDati()
        Try

            If ClassMain.AppStato.moId = -1 Then
                'Salva nuovo
                Dim riga As XSalvataggio.ModelliRow
                ' A new row's key comes from the save below, so AppStato.moId is copied from riga
                ' only after AcceptChanges.
                riga = ClassMain.dlSalvataggio.dsSalvataggio.Modelli.NewModelliRow

                riga.moOrdine = Int32.Parse(txtOrdine.Text)
                riga.moDescrizione = txtDescrizione.Text
                riga.moNoteUtente = txtNote.Text
                riga.moCodice = txtCodice.Text

                ClassMain.dlSalvataggio.dsSalvataggio.Modelli.AddModelliRow(riga)
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daModelli, ClassMain.dlSalvataggio.dsSalvataggio.Modelli, riga)
                ClassMain.dlSalvataggio.dsSalvataggio.Modelli.AcceptChanges()
                'AGGIORNO IL MoId con quello assegnato dalla chiave primaria
                ClassMain.AppStato.moId = riga.moId
            End If

            ' After an insert this block also runs if the new key is positive; the fields then
            ' already match the row, so nothing is reassigned.
            If ClassMain.AppStato.moId > 0 Then
                'Aggiorna esistente
                Dim row As XSalvataggio.ModelliRow
                row = ClassMain.dlSalvataggio.dsSalvataggio.Modelli.FindBymoId(ClassMain.AppStato.moId)
                If Not row Is Nothing Then
                    'ho trovato la riga e posso aggiornare
                    If Int32.Parse(txtOrdine.Text) <> row.moOrdine Then
                        row.moOrdine = Int32.Parse(txtOrdine.Text)
                    End If
                    If txtCodice.Text <> row.moCodice Then
                        row.moCodice = txtCodice.Text
                    End If
                    If txtDescrizione.Text <> row.moDescrizione Then
                        row.moDescrizione = txtDescrizione.Text
                    End If
                    If txtNote.Text <> row.moNoteUtente Then
                        row.moNoteUtente = txtNote.Text
                    End If

                End If

                ' Update writes changed rows to the database; AcceptChanges then marks them
                ' unchanged so they are not sent again.
                ClassMain.dlSalvataggio.daModelli.Update(ClassMain.dlSalvataggio.dsSalvataggio.Modelli)
                ClassMain.dlSalvataggio.dsSalvataggio.Modelli.AcceptChanges()

            End If

            Me.Close()

        Catch ex As Exception
            ' Any failure, including an order value outside Int32 range, shows the full exception
            ' text and keeps the form open.
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
