''' <summary>
''' Edits one attachment row of the FtAllegati table in the shared dataset, chosen by
''' AppStato.ftaId: -1 opens a blank new entry, -2 a new entry prefilled from eleArchivioAllegati,
''' and a positive id loads that existing row. On load the form sizes and places itself from
''' preferences, then CaricaDati fills the boxes. OK runs ControllaDati and calls SalvaDati only
''' when it returns 1. A new row is sent to the database and its returned ftaId is stored back in
''' AppStato.ftaId. Values of 0 or below -2 load nothing and save nothing; the form just closes on
''' OK.
''' </summary>
Public Class FrmEditFtAllegati
    ''' <summary>
    ''' True until the first GotFocus of utcEditAllegatiFt, so the caret is put into txtNumero only
    ''' once and later focus changes are left alone.
    ''' </summary>
    Dim flagprimofocus As Boolean = True
    Private Sub FrmEditFtAllegati_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
         'Resize Orizzontale del form
        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
         'Resize Verticale del form
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)
         'Posizione Orizzontale del form
        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
         'Posizione Verticale del form
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)
         'Creazione Font da Preferenze
        Dim fontPref As Font = CreaFontdaPreferenze()
         'Caratteri
        Me.txtContenuto.Font = fontPref

        ' CaricaDati reads AppStato.ftaId, so the caller must set it before the form is shown.
        CaricaDati()
    End Sub

    Private Sub utcEditAllegatiFt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditAllegatiFt.GotFocus
        ' Any exception while moving focus is swallowed, so it never stops the form from opening.
        Try
            If flagprimofocus Then
                flagprimofocus = False
                Me.txtNumero.Focus()
                Me.txtNumero.SelectionStart = 0
                Me.txtNumero.SelectionLength = 0
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' On a non-numeric Ordine nothing is saved and the form stays open with the entered
        ' values.
        If ControllaDati() = 1 Then
            SalvaDati()
        End If
        
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

#Region "Procedure Caricamento"
    Private Sub CaricaDati()
        If AppStato.ftaId = -1 Then
            'inizializza maschera inserimento
            Me.txtOrdine.Text = getMaxOrdine.ToString
            Me.txtNumero.Text = ""
            Me.txtDenominazione.Text = ""
            Me.txtIdentificativo.Text = ""
            Me.txtCollocazione.Text = ""
            Me.txtContenuto.Text = ""
            Me.Text = "Nuovo"
        End If
        If AppStato.ftaId = -2 Then
            'inizializza maschera inserimento con elemento di riporto
            Me.txtOrdine.Text = getMaxOrdine.ToString
            Me.txtNumero.Text = eleArchivioAllegati.aaNumero
            Me.txtDenominazione.Text = eleArchivioAllegati.aaDenominazione
            Me.txtIdentificativo.Text = eleArchivioAllegati.aaIdentificativo
            Me.txtCollocazione.Text = eleArchivioAllegati.aaCollocazione
            Me.txtContenuto.Text = eleArchivioAllegati.aaContenuto
            Me.Text = "Nuovo"
        End If
        ' A positive id with no matching row leaves the boxes as designed but still sets the title
        ' to Modifica; SalvaDati then finds no row and only closes.
        If AppStato.ftaId > 0 Then
            'carica maschera di modifica
            Dim myRow As XSalvataggio.FtAllegatiRow
            myRow = dlSalvataggio.dsSalvataggio.FtAllegati.FindByftaId(AppStato.ftaId)
            If Not myRow Is Nothing Then
                Me.txtOrdine.Text = myRow.ftaOrdine.ToString
                Me.txtNumero.Text = myRow.ftaNumero
                Me.txtDenominazione.Text = myRow.ftaDenominazione
                Me.txtIdentificativo.Text = myRow.ftaIdentificativo
                Me.txtCollocazione.Text = myRow.ftaCollocazione
                Me.txtContenuto.Text = myRow.ftaContenuto
            End If
            Me.Text = "Modifica"
        End If
    End Sub
#End Region

#Region "Assegnazioni Automatiche"

    Private Function getMaxOrdine() As Integer
        Dim outMaxOrdine As Integer = 0
        Try
            ' Takes the maximum ftaOrdine over all rows, starting from 0, then adds
            ' AppPreferenze.incrOrdine: orders 10, 30, 20 with increment 10 give 40, and an empty
            ' table gives just the increment. Any failure, such as a value CInt cannot convert,
            ' returns 0.
            Dim numArch As Integer = dlSalvataggio.dsSalvataggio.FtAllegati.Rows.Count - 1
            For i As Integer = 0 To numArch
                If CInt(dlSalvataggio.dsSalvataggio.FtAllegati.Item(i)("ftaOrdine")) > outMaxOrdine Then outMaxOrdine = CInt(dlSalvataggio.dsSalvataggio.FtAllegati.Item(i)("ftaOrdine"))
            Next
            outMaxOrdine += AppPreferenze.incrOrdine
        Catch ex As Exception
            outMaxOrdine = 0
        End Try

        getMaxOrdine = outMaxOrdine
    End Function

#End Region

#Region "Controllo Dati"

    Private Function ControllaDati() As Integer
        Dim outControlla As Integer = 0
        Try

            If isNumeric(Me.txtOrdine.Text) = False Then
                MessageBox.Show("Valore non valido per il campo Ordine", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Try
            End If

            ' Drops the fraction toward zero so the Integer.Parse calls in SalvaDati get whole
            ' digits, e.g. 12.7 becomes 12 and -3.9 becomes -3; a value Decimal cannot hold lands
            ' in the Catch and returns 0 with no message.
            Me.txtOrdine.Text = Decimal.Truncate(Decimal.Parse(Me.txtOrdine.Text)).ToString

            outControlla = 1                         ' OK

        Catch ex As Exception
            outControlla = 0
        End Try
        ControllaDati = outControlla
    End Function

#End Region

#Region "Salvataggio"

    Private Sub SalvaDati()
        Try
            ' Both new-entry modes insert. Because ftaId is then set to the new id, the update
            ' block below also runs, finds the row just written and has no differing field to
            ' change.
            If AppStato.ftaId = -1 Or AppStato.ftaId = -2 Then
                ' appena inserito penso ad aggiornare l'archivio
                Dim myRowArchivio As XSalvataggio.FtAllegatiRow
                myRowArchivio = dlSalvataggio.dsSalvataggio.FtAllegati.NewFtAllegatiRow
                With myRowArchivio
                    .ftaOrdine = Integer.Parse(Me.txtOrdine.Text)
                    .ftaNumero = Me.txtNumero.Text
                    .ftaDenominazione = Me.txtDenominazione.Text
                    .ftaIdentificativo = Me.txtIdentificativo.Text
                    .ftaCollocazione = Me.txtCollocazione.Text
                    .ftaContenuto = Me.txtContenuto.Text
                    ' Links the attachment to the currently selected eleComma.
                    .comCodice = ElementoSelezionato.eleComma
                End With
                dlSalvataggio.dsSalvataggio.FtAllegati.AddFtAllegatiRow(myRowArchivio)
                'salva DB
                ClassMain.AggiornaORipristina(dlSalvataggio.daFtAllegati, dlSalvataggio.dsSalvataggio.FtAllegati, myRowArchivio)
                ' Marks the saved row unchanged so a later Update does not send it again.
                dlSalvataggio.dsSalvataggio.FtAllegati.AcceptChanges()

                'assegna l'ID restituito 
                AppStato.ftaId = myRowArchivio.ftaId

            End If
            If AppStato.ftaId > 0 Then
                ' modifica
                Dim myRow As XSalvataggio.FtAllegatiRow
                myRow = dlSalvataggio.dsSalvataggio.FtAllegati.FindByftaId(AppStato.ftaId)
                If Not myRow Is Nothing Then
                    ' Each field is assigned only when it differs, so an untouched row is not
                    ' flagged as modified and Update has nothing to send for it.
                    If Integer.Parse(Me.txtOrdine.Text) <> myRow.ftaOrdine Then myRow.ftaOrdine = Integer.Parse(Me.txtOrdine.Text)
                    If Me.txtNumero.Text <> myRow.ftaNumero Then myRow.ftaNumero = Me.txtNumero.Text
                    If Me.txtDenominazione.Text <> myRow.ftaDenominazione Then myRow.ftaDenominazione = Me.txtDenominazione.Text
                    If Me.txtIdentificativo.Text <> myRow.ftaIdentificativo Then myRow.ftaIdentificativo = Me.txtIdentificativo.Text
                    If Me.txtCollocazione.Text <> myRow.ftaCollocazione Then myRow.ftaCollocazione = Me.txtCollocazione.Text
                    If Me.txtContenuto.Text <> myRow.ftaContenuto Then myRow.ftaContenuto = Me.txtContenuto.Text
                End If
                'salva DB
                dlSalvataggio.daFtAllegati.Update(dlSalvataggio.dsSalvataggio.FtAllegati)
                dlSalvataggio.dsSalvataggio.FtAllegati.AcceptChanges()
            End If
            ' Reached only when every step succeeded; on any exception, including an Ordine too
            ' large for Integer, the full exception text is shown and the form stays open.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region

End Class
