''' <summary>
''' Lets the user view and change the criticality type recorded for the currently selected item
''' (keyed by ElementoSelezionato.eleComma) in the ArCriticitaTipologia table. On load the combo is
''' first filled with a fixed list of codes 0 to 3, and only then is the stored code selected, so
''' the value being set already exists in the list. OK writes the chosen code into the in-memory
''' row, updating it or creating it, and sends it to the database through the daArCriticitaTipologia
''' adapter. Cancel closes the form without touching the data.
''' </summary>
Public Class FrmEditArCriticitaTipologia

    Private Sub FrmEditArCriticitaTipologia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Populate must run before selection, otherwise setting cboTipologia.Value would find no
        ' matching item.
        PopolaComboTipologia()
        SelezionaComboTipologia()

    End Sub

    ''' <summary>
    ''' Makes the focus redirect below happen only on the first GotFocus of the tab control; later
    ''' focus changes are left alone.
    ''' </summary>
    Dim flagprimofocus As Boolean = True
    Private Sub utcEditArTipologia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditArTipologia.GotFocus
        Try
            If flagprimofocus Then
                flagprimofocus = False
                cboTipologia.Focus()
            End If
        Catch ex As Exception
            'nop
        End Try
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click

        Me.Close()

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        SalvaDati()

    End Sub

    Private Sub SelezionaComboTipologia()
        Dim arCriticitaTipologiaRow As XSalvataggio.ArCriticitaTipologiaRow
        ' No stored row means this item has no type yet, so the blank entry is shown.
        arCriticitaTipologiaRow = dlSalvataggio.dsSalvataggio.ArCriticitaTipologia.FindBycomCodice(ElementoSelezionato.eleComma)
        If arCriticitaTipologiaRow IsNot Nothing Then
            Select Case arCriticitaTipologiaRow.actTipo
                Case 1
                    Me.cboTipologia.Value = 1
                Case 2
                    Me.cboTipologia.Value = 2
                Case 3
                    Me.cboTipologia.Value = 3
                ' Any stored code outside 1 to 3 also falls back to 0, the blank entry.
                Case Else
                    Me.cboTipologia.Value = 0
            End Select
        Else
            Me.cboTipologia.Value = 0

        End If

    End Sub

    Private Sub PopolaComboTipologia()
        Dim rigaVuota As Integer = 0
        If rigaVuota = 0 Then
            Dim tipologiaCriticitaRow As XLookUp.TipologiaCriticitaRow
            tipologiaCriticitaRow = dsCriticita.TipologiaCriticita.NewTipologiaCriticitaRow
            ' Code 0 with a single-space description gives the combo a visually empty choice;
            ' saving it stores actTipo 0, which reloads as blank.
            tipologiaCriticitaRow.tipCodice = 0
            tipologiaCriticitaRow.tipDescrizione = " "
            Me.dsCriticita.TipologiaCriticita.AddTipologiaCriticitaRow(tipologiaCriticitaRow)
        End If
        If rigaVuota = 0 Then
            Dim tipologiaCriticitaRow As XLookUp.TipologiaCriticitaRow
            tipologiaCriticitaRow = dsCriticita.TipologiaCriticita.NewTipologiaCriticitaRow
            tipologiaCriticitaRow.tipCodice = 1
            tipologiaCriticitaRow.tipDescrizione = "Determinazione pre-rischio"
            Me.dsCriticita.TipologiaCriticita.AddTipologiaCriticitaRow(tipologiaCriticitaRow)
        End If
        If rigaVuota = 0 Then
            Dim tipologiaCriticitaRow As XLookUp.TipologiaCriticitaRow
            tipologiaCriticitaRow = dsCriticita.TipologiaCriticita.NewTipologiaCriticitaRow
            tipologiaCriticitaRow.tipCodice = 2
            tipologiaCriticitaRow.tipDescrizione = "Determinazione rischio intermedio"
            Me.dsCriticita.TipologiaCriticita.AddTipologiaCriticitaRow(tipologiaCriticitaRow)
        End If
        If rigaVuota = 0 Then
            Dim tipologiaCriticitaRow As XLookUp.TipologiaCriticitaRow
            tipologiaCriticitaRow = dsCriticita.TipologiaCriticita.NewTipologiaCriticitaRow
            tipologiaCriticitaRow.tipCodice = 3
            tipologiaCriticitaRow.tipDescrizione = "Seguito alla determinazione di rischio"
            Me.dsCriticita.TipologiaCriticita.AddTipologiaCriticitaRow(tipologiaCriticitaRow)
        End If

        ' The combo's Value is the row's tipCodice and its text is tipDescrizione, so Value is
        ' what SalvaDati stores in actTipo.
        Me.cboTipologia.DataSource = dsCriticita.TipologiaCriticita
        Me.cboTipologia.ValueMember = "tipCodice"
        Me.cboTipologia.DisplayMember = "tipDescrizione"

    End Sub

    Private Sub SalvaDati()
        Try

            Dim arCriticitaTipologiaRow As XSalvataggio.ArCriticitaTipologiaRow
            arCriticitaTipologiaRow = dlSalvataggio.dsSalvataggio.ArCriticitaTipologia.FindBycomCodice(ElementoSelezionato.eleComma)
            If arCriticitaTipologiaRow IsNot Nothing Then
                ' Assigning only when the code differs leaves an unchanged row unmodified, so
                ' Update has nothing to send for it.
                If CInt(Me.cboTipologia.Value) <> arCriticitaTipologiaRow.actTipo Then
                    arCriticitaTipologiaRow.actTipo = CInt(Me.cboTipologia.Value)
                End If

            Else
                Dim arCriticitaRow As XSalvataggio.ArCriticitaTipologiaRow
                ' New row for an item with no stored type, keyed by the same eleComma used for the
                ' lookup.
                arCriticitaRow = dlSalvataggio.dsSalvataggio.ArCriticitaTipologia.NewArCriticitaTipologiaRow()

                arCriticitaRow.comCodice = ElementoSelezionato.eleComma
                arCriticitaRow.actTipo = CInt(Me.cboTipologia.Value)

                dlSalvataggio.dsSalvataggio.ArCriticitaTipologia.AddArCriticitaTipologiaRow(arCriticitaRow)
            End If


            ' Update sends the inserted or modified row to the database, and AcceptChanges then
            ' marks the table as clean.
            dlSalvataggio.daArCriticitaTipologia.Update(dlSalvataggio.dsSalvataggio.ArCriticitaTipologia)
            dlSalvataggio.dsSalvataggio.ArCriticitaTipologia.AcceptChanges()

            Me.Close()
        Catch ex As Exception
            ' On any failure the full exception text is shown and the form stays open, because
            ' Close is skipped.
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
