Public Class FrmEditToDo

    ''' <summary>
    ''' Cleared on the first GotFocus so the caret is moved to the insertion-date box only once per
    ''' form instance.
    ''' </summary>
    Private flagprimofocus As Boolean = True
    ''' <summary>
    ''' Resizing comes before centering because the position helpers take the final Width and
    ''' Height.
    ''' </summary>
    Private Sub FrmEditToDo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '**************************************************************************************
        'PROCEDURA CHE RIDIMENSIONA LA FORM SE CONSENTITO DA PREFERENZE UTENTE
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 600)
        '**************************************************************************************
        'PROCEDURA CHE CENTRA IN AUTOMATICO LA FORM RISPETTO ALLO SCHERMO
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)
        '******************************
        CaricaDati()

    End Sub

    ''' <summary>
    ''' Any exception while moving focus is swallowed, so a focus failure never stops the form.
    ''' </summary>
    Private Sub utcEditToDO_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditToDO.GotFocus
        Try
            If flagprimofocus = True Then
                flagprimofocus = False
                txtDataInserimento.Focus()
                txtDataInserimento.SelectionStart = 0
                txtDataInserimento.SelectionLength = 0
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' A result of 0 leaves the form open with the user's input unchanged.
        If ControllaDati() = 1 Then
            SalvaDati()
        End If
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' When tdlId is positive but no row has that id, the boxes keep their designer text, yet the
    ''' title still becomes "Modifica".
    ''' </summary>
    Private Sub CaricaDati()

        If ClassMain.AppStato.tdlId = -1 Then
            Me.txtOrdine.Text = Me.getMaxOrdine.ToString()
            Me.txtAssegnatoA.Text = ""
            Me.txtDataCompletamento.Text = ""
            Me.txtDataInserimento.Text = ""
            Me.txtDescrizione.Text = ""
            Me.txtInseritoDa.Text = ""
            Me.txtNote.Text = ""
            Me.txtStato.Text = ""
            Me.txtTipologia.Text = ""
            Me.Text = "Nuovo"
        End If

        If ClassMain.AppStato.tdlId > 0 Then
            Dim row As XSalvataggio.ToDoRow
            ' FindBytdlId returns Nothing when no row has this key, which the next check handles.
            row = ClassMain.dlSalvataggio.dsSalvataggio.ToDo.FindBytdlId(ClassMain.AppStato.tdlId)
            If Not (row Is Nothing) Then
                Me.txtOrdine.Text = row.tdlOrdine.ToString
                Me.txtAssegnatoA.Text = row.tdlAssegnatoA
                Me.txtDataInserimento.Text = row.tdlDataInserimento
                Me.txtDataCompletamento.Text = row.tdlDataCompletamento
                Me.txtDescrizione.Text = row.tdlDescrizione
                Me.txtInseritoDa.Text = row.tdlInseritoDa
                Me.txtNote.Text = row.tdlNote
                Me.txtStato.Text = row.tdlStato
                Me.txtTipologia.Text = row.tdlTipologia
            End If
            Me.Text = "Modifica"
        End If

    End Sub
    ''' <summary>
    ''' Scans every row for the highest tdlOrdine, starting from 0 so negative orders are ignored,
    ''' then adds the user's increment; orders 10, 20, 30 with increment 10 give 40, and an empty
    ''' table gives just the increment. Any failure in the scan, such as a value CInt cannot
    ''' convert, returns 0.
    ''' </summary>
    Private Function getMaxOrdine() As Integer
        Dim newOrdine As Integer = 0
        Try
            For rIndex As Integer = 0 To ClassMain.dlSalvataggio.dsSalvataggio.ToDo.Rows.Count - 1
                If CInt(ClassMain.dlSalvataggio.dsSalvataggio.ToDo.Item(rIndex).Item("tdlOrdine")) > newOrdine Then
                    newOrdine = CInt(ClassMain.dlSalvataggio.dsSalvataggio.ToDo.Item(rIndex).Item("tdlOrdine"))
                End If
            Next rIndex
            newOrdine += ClassMain.AppPreferenze.incrOrdine
        Catch ex As Exception
            newOrdine = 0
        End Try
        Return newOrdine
    End Function
    ''' <summary>
    ''' Returns 1 when the order field is valid and 0 otherwise; Exit Try skips the assignment of 1.
    ''' </summary>
    Private Function ControllaDati() As Integer

        Dim risultato As Integer = 0
        Try

            If Not (ClassMain.isNumeric(Me.txtOrdine.Text)) Then
                MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Try
            End If
            ' Drops the fractional part and writes it back, so "12.7" becomes "12" and SalvaDati's
            ' Integer.Parse can read it.
            Me.txtOrdine.Text = Decimal.Truncate(Decimal.Parse(Me.txtOrdine.Text)).ToString


            risultato = 1

        Catch ex As Exception
            risultato = 0
        End Try

        Return risultato
    End Function

    ''' <summary>
    ''' On any exception the full exception text is shown and Me.Close is skipped, so the form stays
    ''' open.
    ''' </summary>
    Private Sub SalvaDati()

        Try


            If ClassMain.AppStato.tdlId = -1 Then
                Dim row As XSalvataggio.ToDoRow
                ' The supplementary fields are set to empty strings, so a new row never has them
                ' null.
                row = ClassMain.dlSalvataggio.dsSalvataggio.ToDo.NewToDoRow()
                row.tdlOrdine = Integer.Parse(Me.txtOrdine.Text)
                row.tdlAssegnatoA = Me.txtAssegnatoA.Text
                row.tdlDataCompletamento = Me.txtDataCompletamento.Text
                row.tdlDataInserimento = Me.txtDataInserimento.Text
                row.tdlDescrizione = Me.txtDescrizione.Text
                row.tdlInseritoDa = Me.txtInseritoDa.Text
                row.tdlNote = Me.txtNote.Text
                row.tdlStato = Me.txtStato.Text
                row.tdlTipologia = Me.txtTipologia.Text
                '***CAMPI SUPPLETTIVI******************************************************
                row.tdlSupA = ""
                row.tdlSupB = ""
                row.tdlSupC = ""
                row.tdlSupD = ""
                row.tdlSupE = ""
                '************************************************************************
                ClassMain.dlSalvataggio.dsSalvataggio.ToDo.AddToDoRow(row)
                ' The adapter, the table and the new row are passed together; AcceptChanges
                ' afterwards marks the table's rows unchanged.
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daToDo, ClassMain.dlSalvataggio.dsSalvataggio.ToDo, row)
                ClassMain.dlSalvataggio.dsSalvataggio.ToDo.AcceptChanges()
                ' Copying the row's id means that when it is positive the edit branch below also
                ' runs on this same row, finding no differences and calling Update again.
                ClassMain.AppStato.tdlId = row.tdlId
            End If

            If ClassMain.AppStato.tdlId > 0 Then
                Dim row As XSalvataggio.ToDoRow
                row = ClassMain.dlSalvataggio.dsSalvataggio.ToDo.FindBytdlId(ClassMain.AppStato.tdlId)
                If Not (row Is Nothing) Then

                    ' Each field is assigned only when the text differs from the stored value.
                    If Integer.Parse(Me.txtOrdine.Text) <> row.tdlOrdine Then
                        row.tdlOrdine = Integer.Parse(Me.txtOrdine.Text)
                    End If

                    If Me.txtAssegnatoA.Text <> row.tdlAssegnatoA Then
                        row.tdlAssegnatoA = Me.txtAssegnatoA.Text
                    End If

                    If Me.txtDataCompletamento.Text <> row.tdlDataCompletamento Then
                        row.tdlDataCompletamento = Me.txtDataCompletamento.Text
                    End If

                    If Me.txtDataInserimento.Text <> row.tdlDataInserimento Then
                        row.tdlDataInserimento = Me.txtDataInserimento.Text
                    End If

                    If Me.txtDescrizione.Text <> row.tdlDescrizione Then
                        row.tdlDescrizione = Me.txtDescrizione.Text
                    End If

                    If Me.txtInseritoDa.Text <> row.tdlInseritoDa Then
                        row.tdlInseritoDa = Me.txtInseritoDa.Text
                    End If

                    If Me.txtNote.Text <> row.tdlNote Then
                        row.tdlNote = Me.txtNote.Text
                    End If

                    If Me.txtStato.Text <> row.tdlStato Then
                        row.tdlStato = Me.txtStato.Text
                    End If

                    If Me.txtTipologia.Text <> row.tdlTipologia Then
                        row.tdlTipologia = Me.txtTipologia.Text
                    End If
                    '***CAMPI SUPPLETTIVI******************************************************
                    If row.IstdlSupANull Then row.tdlSupA = ""
                    If row.IstdlSupBNull Then row.tdlSupB = ""
                    If row.IstdlSupCNull Then row.tdlSupC = ""
                    If row.IstdlSupDNull Then row.tdlSupD = ""
                    If row.IstdlSupENull Then row.tdlSupE = ""
                    '************************************************************************
                End If

                ClassMain.dlSalvataggio.daToDo.Update(ClassMain.dlSalvataggio.dsSalvataggio.ToDo)
                ClassMain.dlSalvataggio.dsSalvataggio.ToDo.AcceptChanges()
            End If
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub


End Class
