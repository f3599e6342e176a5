' Runs a guided, step-by-step evaluation of the item in ClassMain.ElementoSelezionato.eleComma and
' stores the outcome in the shared dlSalvataggio dataset and its database. Loading fills the
' archive tables for that item and copies the module's multiple-choice sub-elements and answers
' into local dsSequenza tables, with earlier ticks restored. The run opens at the element whose
' evOrdine is 10. Each Avanti records the step under the current step number and follows the yes
' or no destination, while Indietro removes the last step. A zero destination ends the run, and
' SalvaDatiVAComma writes results, comments, steps and ticked answers before the form closes.
Imports Microsoft.VisualBasic.ControlChars

Public Class FrmValutazioneAssistita

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Variabili e Strutture "

    ''' <summary>
    ''' Holds a copy of the ElementiValutativi row on screen. ImpostaDatiElementoValutativoCorrente
    ''' fills it, and the display, Avanti and Indietro paths all read from this copy rather than
    ''' from the module table.
    ''' </summary>
    Private Structure StrElementoValutativo
        Dim evid As Integer
        Dim comCodice As String
        ''' <summary>
        ''' Only "S" is shown as a yes/no question. Any other value is shown and handled as a
        ''' multiple-choice element, including the empty string that
        ''' ResetDatiElementoValutativoCorrente leaves when no row matches.
        ''' </summary>
        Dim evtipo As String
        Dim evtitolo As String
        Dim evdescrizione As String
        Dim evTesto As String
        ''' <summary>
        ''' Result code from the list below, stored as vasRisultato when the user gives this answer.
        ''' For single elements it also decides whether the comment goes to the CO, NC or NA text.
        ''' </summary>
        Dim evRisultatoSi As Integer
        Dim evRisultatoNo As Integer
        ''' <summary>
        ''' evId of the element reached by this answer. A value of 0 means the run ends there, and
        ''' GestoreFineValutazione is called instead of moving on.
        ''' </summary>
        Dim evDestinazioneSi As Integer
        Dim evDestinazioneNo As Integer
        ''' <summary>
        ''' For single elements the comment is filed under the category that the matching result
        ''' code chooses. For multiple elements evCommentoSi heads the CO text and evCommentoNo
        ''' heads the NC text.
        ''' </summary>
        Dim evCommentoSi As String
        Dim evCommentoNo As String
        ''' <summary>
        ''' The value 10 marks the starting element that RecuperaEvIdAvvio looks for.
        ''' </summary>
        Dim evOrdine As Integer
        Dim evNoteUtente As String

        '0 = nessuna scelta
        '1 = criticità contenuta o soluzione parziale
        '2 = criticità grave o soluzione non adottata
        '3 = non applicabile
    End Structure

    ''' <summary>
    ''' Set only through ImpostaDatiElementoValutativoCorrente, which resets it first, so an evId
    ''' with no matching row leaves every field at its empty or zero default.
    ''' </summary>
    Private elementoValutativoCorrente As StrElementoValutativo

    Private Structure StrValutazioneAssistita
        ''' <summary>
        ''' One-based number of the step on screen. It is the vasNumero key of the row that Avanti
        ''' writes into ValutazioneAssistitaSequenza and that Indietro reads back and removes. It
        ''' also labels the visible tab as "Domanda n".
        ''' </summary>
        Dim progressivoElemento As Integer
    End Structure

    Private valutazioneAssistita As StrValutazioneAssistita
    ''' <summary>
    ''' Nothing sets it to True, so the Closing handler cancels no close. Code that closes
    ''' still clears it before calling Close.
    ''' </summary>
    Private flagannullachiusuraform As Boolean = False
    ''' <summary>
    ''' View of the current multiple element's sub-elements, ordered by emOrdine.
    ''' MostraElementoValutativoMultiplo sets it and binds the grid to it, and
    ''' GestioneAvantiMultiplo walks it, so Avanti on a multiple element depends on that display
    ''' having run for the same element.
    ''' </summary>
    Private dvEm As DataView
    ''' <summary>
    ''' View of the answers of the sub-element selected in grdElementiMultipli, rebuilt by
    ''' AggiornaGrigliaRisposteMultiple on each selection change.
    ''' </summary>
    Private dvRm As DataView
    ''' <summary>
    ''' True until the first Activated event has run its focus logic.
    ''' </summary>
    Private flagprimofocus As Boolean = True

#End Region

#Region " Caricamento Form, Attivazione, Chiusura "

    ''' <summary>
    ''' After size, position and fonts are taken from ClassMain helpers,
    ''' PreparazioneValutazioneAssistita loads the data and displays the first element, so that
    ''' element is already on screen when Activated first runs.
    ''' </summary>
    Private Sub FrmValutazioneAssistita_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Dimensionamento Form
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze _
            (Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze _
            (Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)

        'Centratura form rispetto all'elemento chiamante
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        'Impostazione Font Testi
        Dim fontTesto As Font = ClassMain.CreaFontdaPreferenze()
        Me.txtTestoSingola.Font = fontTesto
        Me.grdElementiMultipli.Font = fontTesto
        Me.grdRisposteMultiple.Font = fontTesto

        'Impostazione font titoli
        Dim fontTitolo As Font = ClassMain.CreaFontdaPreferenzeBold()
        Me.txtTitoloSingola.Font = fontTitolo
        Me.txtTitoloMultipla.Font = fontTitolo

        'Preparazione valutazione assistita
        PreparazioneValutazioneAssistita()

    End Sub
    Private Sub FrmValutazioneAssistita_Closing _
        (ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles MyBase.Closing

        ' Nothing sets the flag, so this check cancels no close.
        If flagannullachiusuraform Then
            e.Cancel = True
            flagannullachiusuraform = False
        End If

    End Sub
    ''' <summary>
    ''' On the first activation only, repeats the focus choice that MostraElementoValutativoCorrente
    ''' makes. On a single element with an answer already ticked and Avanti usable, focus goes to
    ''' Avanti; with no answer ticked it goes to chkSi. Multiple elements get no change here.
    ''' </summary>
    Private Sub FrmValutazioneAssistita_Activated _
        (ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Activated

        Try
            If Me.flagprimofocus Then
                If Me.utcValutazioneAssistita.Tabs("singola").Visible Then
                    If Me.chkSi.Checked Or Me.chkNo.Checked Then
                        If Me.btnAvanti.Visible And Me.btnAvanti.Enabled Then
                            ' Moves PanelBottom to the front of the tab order before Avanti takes
                            ' focus, the same step MostraElementoValutativoCorrente performs.
                            Me.PanelBottom.TabIndex = 0
                            Me.btnAvanti.Focus()
                        End If
                    Else
                        Me.chkSi.Focus()
                    End If
                End If
            End If
            ' Cleared whether or not focus was set, and in the catch as well, so later activations
            ' never move focus again, for example when the form comes back after a message box.
            flagprimofocus = False
        Catch ex As Exception
            flagprimofocus = False
        End Try

    End Sub

#End Region

#Region " Gestione eventi pulsanti e checkbox "

    Private Sub btnAvanti_Click _
        (ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnAvanti.Click

        GestioneAvanti()

    End Sub
    Private Sub btnIndietro_Click _
        (ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnIndietro.Click

        GestioneIndietro()

    End Sub
    Private Sub btnAnnulla_Click _
        (ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnAnnulla.Click

        ' Closes without calling SalvaDatiVAComma, so nothing is written to the database. Answers
        ' already placed in the shared ArVAElementi table stay in memory until CaricaDatiVAComma
        ' clears and refills it on the next load of this form.
        flagannullachiusuraform = False
        Me.Close()

    End Sub
    Private Sub btnSalva_Click _
        (ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnSalva.Click

        GestioneSalvaInterrompiValutazione()

    End Sub
    Private Sub btnAzzera_Click _
        (ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnAzzera.Click

        GestioneAzzeraValutazione()

    End Sub
    Private Sub chkSi_CheckedChanged _
        (ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles chkSi.CheckedChanged

        ' Keeps the two boxes exclusive: ticking one unticks the other, and Avanti is enabled only
        ' while one of them is ticked. Unticking chkNo from here fires its own handler, which
        ' finds chkSi ticked and leaves Avanti enabled.
        If Me.chkSi.Checked Then
            Me.chkNo.Checked = False
            Me.btnAvanti.Enabled = True
        Else
            If Not Me.chkNo.Checked Then
                Me.btnAvanti.Enabled = False
            End If
        End If
        ' Runs on every change, including those made when MostraElementoValutativoSingolo clears
        ' and restores the boxes. A disabled Avanti cannot take focus, so only a state with a
        ' ticked box actually moves focus there.
        Me.btnAvanti.Focus()

    End Sub
    Private Sub chkNo_CheckedChanged _
        (ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles chkNo.CheckedChanged

        ' Mirror of chkSi_CheckedChanged with the roles of the two boxes swapped.
        If Me.chkNo.Checked Then
            Me.chkSi.Checked = False
            Me.btnAvanti.Enabled = True
        Else
            If Not Me.chkSi.Checked Then
                Me.btnAvanti.Enabled = False
            End If
        End If
        Me.btnAvanti.Focus()

    End Sub
    Private Sub grdElementiMultipli_AfterSelectChange _
        (ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) _
        Handles grdElementiMultipli.AfterSelectChange

        ' Each new selection in the sub-element grid rebinds the answers grid to that
        ' sub-element's answers.
        AggiornaGrigliaRisposteMultiple()

    End Sub

#End Region

#Region " Gestione Valutazione Assistita "

    ''' <summary>
    ''' The order matters. The sequence table is emptied so step numbers start fresh. The archive
    ''' tables must be filled before CaricaDatiRisposteMultiple reads ArVARisposte to restore
    ''' earlier ticks. The current element and step number 1 must be set before
    ''' MostraElementoValutativoCorrente, which reads both.
    ''' </summary>
    Private Sub PreparazioneValutazioneAssistita()

        '***** inizializzazione tabella risultati
        Me.dsSequenza.ValutazioneAssistitaSequenza.Clear()

        '***** carica dati valutazione assistita con precedente salvataggio
        CaricaDatiVAComma()

        '***** carica dati elementi multipli tabella risultati
        CaricaDatiElementiMultipli()

        '***** carica dati risposte multiple tabella risultati
        CaricaDatiRisposteMultiple()

        '***** recupera elemento di inizio valutazione
        Dim evId As Integer = RecuperaEvIdAvvio()

        '***** imposta dati elemento valutativo corrente
        ImpostaDatiElementoValutativoCorrente(evId)

        '******* imposta progressivo elemento corrente
        Me.valutazioneAssistita.progressivoElemento = 1

        '******* mostra elemento valutativo corrente
        MostraElementoValutativoCorrente()

    End Sub

#Region " gestione salvataggio vavuta "

    ''' <summary>
    ''' Each table is cleared and then filled for the selected item only; later deletes and saves
    ''' rely on that. An error stops the loading at that table, is reported, and closes the form.
    ''' </summary>
    Private Sub CaricaDatiVAComma()

        Try

            '***** carica dati ArValutazioneAssistita
            ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.Clear()
            ClassMain.dlSalvataggio.daArValutazioneAssistitaComCodice _
                .SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ClassMain.dlSalvataggio.daArValutazioneAssistitaComCodice _
                .Fill(ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita)

            '***** carica dati ArVAElementi
            ClassMain.dlSalvataggio.dsSalvataggio.ArVAElementi.Clear()
            ClassMain.dlSalvataggio.daArVAElementiComCodice _
                .SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ClassMain.dlSalvataggio.daArVAElementiComCodice _
                .Fill(ClassMain.dlSalvataggio.dsSalvataggio.ArVAElementi)

            '***** carica dati ArVARisposte
            ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte.Clear()
            ClassMain.dlSalvataggio.daArVARisposteComCodice _
                .SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ClassMain.dlSalvataggio.daArVARisposteComCodice _
                .Fill(ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte)

            '***** carica dati ArVASequenza
            ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza.Clear()
            ClassMain.dlSalvataggio.daArVASequenzaComCodice _
                .SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ClassMain.dlSalvataggio.daArVASequenzaComCodice _
                .Fill(ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza)

        Catch ex As Exception
            MessageBox.Show(Me, "Errore durante il caricamento dei dati della Valutazione Assistita." & _
                System.Environment.NewLine & ex.Message, _
                ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' BeginInvoke queues Close for the message loop instead of running it now, so the
            ' caller continues. The rest of PreparazioneValutazioneAssistita still runs on
            ' whatever was loaded before the form actually closes.
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
        End Try

    End Sub
    ''' <summary>
    ''' For each table, deletions are sent first, then updates, then inserts. This way a key removed
    ''' and re-added in the same session, as TrasferimentoDatiSequenza does with vasNumero, is
    ''' deleted in the database before the new row is inserted. Any exception stops the work at that
    ''' point and is reported and rethrown, so later tables are not written and the callers keep the
    ''' form open.
    ''' </summary>
    Private Sub SalvaDatiVAComma()

        Try

            '***** salva dati giudizio
            '-----eliminazione dati valutazione assistita
            ClassMain.dlSalvataggio.daArValutazioneAssistita _
                .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.Select _
                    (Nothing, Nothing, DataViewRowState.Deleted))
            '------inserimenti o modifiche nei dati valutazione assistita
            ClassMain.dlSalvataggio.daArValutazioneAssistita _
                .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.Select _
                    (Nothing, Nothing, DataViewRowState.ModifiedCurrent))
            ClassMain.dlSalvataggio.daArValutazioneAssistita _
                .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.Select _
                    (Nothing, Nothing, DataViewRowState.Added))
            '-------accetto le modifiche
            ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.AcceptChanges()

            '***** salva dati elementi
            '------eliminazione dati elementi valutativi
            ClassMain.dlSalvataggio.daArVAElementi _
                .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArVAElementi.Select _
                    (Nothing, Nothing, DataViewRowState.Deleted))
            '------inserimenti o modifiche nei dati elementi valutativi
            ClassMain.dlSalvataggio.daArVAElementi _
                .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArVAElementi.Select _
                    (Nothing, Nothing, DataViewRowState.ModifiedCurrent))
            ClassMain.dlSalvataggio.daArVAElementi _
                .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArVAElementi.Select _
                    (Nothing, Nothing, DataViewRowState.Added))
            '-------accetto le modifiche
            ClassMain.dlSalvataggio.dsSalvataggio.ArVAElementi.AcceptChanges()

            '***** salva dati risposte
            '------eliminazione dati risposte valutative
            ClassMain.dlSalvataggio.daArVARisposte _
                .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte.Select _
                    (Nothing, Nothing, DataViewRowState.Deleted))
            '------inserimenti o modifiche nei dati risposte
            ClassMain.dlSalvataggio.daArVARisposte _
                .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte.Select _
                    (Nothing, Nothing, DataViewRowState.ModifiedCurrent))
            ClassMain.dlSalvataggio.daArVARisposte _
                .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte.Select _
                    (Nothing, Nothing, DataViewRowState.Added))
            '-------accetto le modifiche
            ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte.AcceptChanges()

            '***** salva dati sequenza
            '------eliminazione dati sequenza
            ClassMain.dlSalvataggio.daArVASequenza _
                .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza.Select _
                    (Nothing, Nothing, DataViewRowState.Deleted))
            '------inserimenti o modifiche nei dati sequenza
            ClassMain.dlSalvataggio.daArVASequenza _
                .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza.Select _
                    (Nothing, Nothing, DataViewRowState.ModifiedCurrent))
            ClassMain.dlSalvataggio.daArVASequenza _
                .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza.Select _
                    (Nothing, Nothing, DataViewRowState.Added))
            '-------accetto le modifiche
            ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza.AcceptChanges()

            '***** imposta dati riepilogo
            Dim rRiepilogo As XSalvataggio.ArRiepilogoRow
            ' nStato stays 0 unless the preference arValutazioneAssistita is 1 or 2. A value of 0
            ' means ArRiepilogo is not written at all.
            Dim nStato As Integer = 0
            '----carica dati riepilogo
            ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo.Clear()
            ClassMain.dlSalvataggio.daArRiepilogoComCodice _
                .SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ClassMain.dlSalvataggio.daArRiepilogoComCodice _
                .Fill(ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo)
            ' The table was just refilled with this item's rows, so the lookup returns this item's
            ' summary row or Nothing.
            rRiepilogo = ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo _
                .FindBycomCodice(ClassMain.ElementoSelezionato.eleComma)
            '-----verifica dati stato per
            If ClassMain.AppPreferenze.arValutazioneAssistita = 1 Then
                If Not rRiepilogo Is Nothing Then
                    If rRiepilogo.arrStato <> 1 Then
                        nStato = 2
                    End If
                Else
                    nStato = 2
                End If
            End If
            ' The two preference branches differ only in the status they produce: preference 1
            ' gives 2 and preference 2 gives 1. Neither touches a summary whose arrStato is
            ' already 1. Example: preference 2 with a row at arrStato 0 gives nStato 1, and the
            ' row becomes 1. With arrStato already 1, nStato stays 0 and nothing is saved.
            If ClassMain.AppPreferenze.arValutazioneAssistita = 2 Then
                If Not rRiepilogo Is Nothing Then
                    If rRiepilogo.arrStato <> 1 Then
                        nStato = 1
                    End If
                Else
                    nStato = 1
                End If
            End If
            '----salva dati riepilogo
            If nStato <> 0 Then
                ' An existing row is changed only when its status differs, so an equal status is
                ' not sent as a modification.
                If Not rRiepilogo Is Nothing Then
                    If nStato <> rRiepilogo.arrStato Then
                        rRiepilogo.arrStato = nStato
                    End If
                End If
                ' When there is no summary row, a new one is added carrying the computed status
                ' and zero in arrRisultato, arrForzatura and arrEsclusioneVA.
                If rRiepilogo Is Nothing Then
                    Dim nRiepilogo As XSalvataggio.ArRiepilogoRow = ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo.NewArRiepilogoRow
                    nRiepilogo.comCodice = ClassMain.ElementoSelezionato.eleComma
                    nRiepilogo.arrStato = nStato
                    nRiepilogo.arrRisultato = 0
                    nRiepilogo.arrForzatura = 0
                    nRiepilogo.arrEsclusioneVA = 0
                    ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo.AddArRiepilogoRow(nRiepilogo)
                End If
                ClassMain.dlSalvataggio.daArRiepilogo _
                    .Update(ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo)
                ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo.AcceptChanges()
            End If

        Catch ex As Exception
            MessageBox.Show(Me, "Errore durante il salvataggio dei dati della Valutazione Assistita." & _
                System.Environment.NewLine & ex.Message, _
                ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Throw rethrows after the message, so each caller learns that the save failed.
            ' GestioneFineValutazione then leaves the form open. The Salva and Azzera handlers
            ' swallow the exception in their own catch before reaching Close.
            Throw
        End Try

    End Sub

#End Region

#Region " gestione elementi valutativi "

    ''' <summary>
    ''' Looks in the module's ElementiValutativi for this item's element with evOrdine 10 and
    ''' returns its evId only when exactly one row matches. No match, several matches or an error
    ''' all give 0, which ImpostaDatiElementoValutativoCorrente then looks up like any other evId.
    ''' </summary>
    Private Function RecuperaEvIdAvvio() As Integer

        Dim evId As Integer = 0

        Try

            '***** recupera il dataview per evOrdine=10
            Dim nFiltro As String = "comCodice = '" & ClassMain.ElementoSelezionato.eleComma & "' and evOrdine = 10"
            Dim dv As New DataView(ClassMain.dlModulo.dsModulo.Tables("ElementiValutativi"), _
                nFiltro, _
                "evOrdine", _
                DataViewRowState.CurrentRows)

            '***** se ce n'è solo uno imposta l'evId
            If dv.Count = 1 Then
                evId = CType(dv(0)("evId"), Integer)
            End If

        Catch ex As Exception
            evId = 0
            Dim c As Integer = 0
        End Try

        Return evId

    End Function
    ''' <summary>
    ''' Clears the current element first, then copies the row found by item and evId. When no row
    ''' matches, the element stays reset, with evtipo empty and both destinations 0.
    ''' </summary>
    Private Sub ImpostaDatiElementoValutativoCorrente(ByVal evId As Integer)

        '***** reset proprietà dati elemento valutativo corrente
        ResetDatiElementoValutativoCorrente()

        '***** recupera i dati dell'elemento valutativo corrente
        Dim rElementi As XModulo.ElementiValutativiRow = ClassMain.dlModulo.dsModulo.ElementiValutativi _
            .FindBycomCodiceevId(ClassMain.ElementoSelezionato.eleComma, evId)

        '***** se esiste l'elemento valutativo lo imposta
        If Not rElementi Is Nothing Then
            Me.elementoValutativoCorrente.comCodice = rElementi.comCodice
            Me.elementoValutativoCorrente.evCommentoNo = rElementi.evCommentoNo
            Me.elementoValutativoCorrente.evCommentoSi = rElementi.evCommentoSi
            Me.elementoValutativoCorrente.evdescrizione = rElementi.evDescrizione
            Me.elementoValutativoCorrente.evDestinazioneNo = rElementi.evDestinazioneNo
            Me.elementoValutativoCorrente.evDestinazioneSi = rElementi.evDestinazioneSi
            Me.elementoValutativoCorrente.evid = rElementi.evId
            Me.elementoValutativoCorrente.evNoteUtente = rElementi.evNoteUtente
            Me.elementoValutativoCorrente.evOrdine = rElementi.evOrdine
            Me.elementoValutativoCorrente.evRisultatoNo = rElementi.evRisultatoNo
            Me.elementoValutativoCorrente.evRisultatoSi = rElementi.evRisultatoSi
            Me.elementoValutativoCorrente.evTesto = rElementi.evTesto
            Me.elementoValutativoCorrente.evtipo = rElementi.evTipo
            Me.elementoValutativoCorrente.evtitolo = rElementi.evTitolo
        End If

    End Sub
    Private Sub ResetDatiElementoValutativoCorrente()

        Me.elementoValutativoCorrente.comCodice = ""
        Me.elementoValutativoCorrente.evCommentoNo = ""
        Me.elementoValutativoCorrente.evCommentoSi = ""
        Me.elementoValutativoCorrente.evdescrizione = ""
        Me.elementoValutativoCorrente.evDestinazioneNo = 0
        Me.elementoValutativoCorrente.evDestinazioneSi = 0
        Me.elementoValutativoCorrente.evid = 0
        Me.elementoValutativoCorrente.evNoteUtente = ""
        Me.elementoValutativoCorrente.evOrdine = 0
        Me.elementoValutativoCorrente.evRisultatoNo = 0
        Me.elementoValutativoCorrente.evRisultatoSi = 0
        Me.elementoValutativoCorrente.evTesto = ""
        Me.elementoValutativoCorrente.evtipo = ""
        Me.elementoValutativoCorrente.evtitolo = ""

    End Sub
    ''' <summary>
    ''' Step 1 has nothing to go back to, so Indietro and Salva are disabled there and enabled from
    ''' step 2 on.
    ''' </summary>
    Private Sub MostraElementoValutativoCorrente()

        If Me.valutazioneAssistita.progressivoElemento = 1 Then
            Me.btnIndietro.Enabled = False
            Me.btnSalva.Enabled = False
        Else
            Me.btnIndietro.Enabled = True
            Me.btnSalva.Enabled = True
        End If

        ' Avanti starts disabled. The single view re-enables it only if an earlier answer is
        ' restored, and the multiple view always enables it. The checks below therefore send focus
        ' to Avanti exactly in those cases; otherwise focus stays on chkSi or the grid.
        Me.btnAvanti.Enabled = False

        If elementoValutativoCorrente.evtipo = "S" Then
            MostraElementoValutativoSingolo()
            Me.chkSi.Focus()
            If Me.btnAvanti.Enabled Then
                Me.PanelBottom.TabIndex = 0
                Me.btnAvanti.Focus()
            End If
        Else
            MostraElementoValutativoMultiplo()
            Me.grdElementiMultipli.Focus()
            If Me.btnAvanti.Enabled Then
                Me.PanelBottom.TabIndex = 0
                Me.btnAvanti.Focus()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Dispatches on the same evtipo test as MostraElementoValutativoCorrente, so the Avanti path
    ''' always matches the view on screen.
    ''' </summary>
    Private Sub GestioneAvanti()

        If Me.elementoValutativoCorrente.evtipo = "S" Then
            GestioneAvantiSingolo()
        Else
            GestioneAvantiMultiplo()
        End If

    End Sub
    ''' <summary>
    ''' Steps back by reading the sequence row of the previous step and removing it. Example: after
    ''' steps 1 and 2 are answered, progressivo is 3. Indietro sets it to 2, reads evId from row 2,
    ''' deletes row 2 and shows that element again with its earlier answer restored. At step 1 the
    ''' number is not lowered.
    ''' </summary>
    Private Sub GestioneIndietro()

        If Me.valutazioneAssistita.progressivoElemento > 1 Then
            Me.valutazioneAssistita.progressivoElemento = _
                Me.valutazioneAssistita.progressivoElemento - 1
        End If
        Dim evId As Integer = RecuperoEvIdSequenza()
        ' Removing the row keeps the sequence a stack numbered 1 to progressivo − 1. The next
        ' Avanti on this step adds the row again, possibly with a different answer.
        GestioneRecordSequenza(2, 0, 0, "", "", "") 'cancellazione record
        ImpostaDatiElementoValutativoCorrente(evId)
        MostraElementoValutativoCorrente()

    End Sub
    ''' <summary>
    ''' Returns the evId stored for the current step number, or 0 when no row has that number or the
    ''' lookup fails.
    ''' </summary>
    Private Function RecuperoEvIdSequenza() As Integer

        Dim evid As Integer = 0

        Try

            Dim rSequenza As XLookUp.ValutazioneAssistitaSequenzaRow = Me.dsSequenza.ValutazioneAssistitaSequenza _
                .FindBycomCodicevasNumero(ClassMain.ElementoSelezionato.eleComma, _
                                          Me.valutazioneAssistita.progressivoElemento _
            )

            If Not rSequenza Is Nothing Then
                evid = rSequenza.evId
            End If

        Catch ex As Exception
            evid = 0
            Dim c As Integer = 0
        End Try

        Return evid

    End Function
    ''' <summary>
    ''' tipoOperazione 1 writes the step's element, result code and CO/NC/NA comments under the key
    ''' of item and current step number, updating an existing row or adding a new one. A value of 2
    ''' deletes that row, and any other value does nothing. Errors are swallowed, so a failed write
    ''' leaves the step unrecorded without a message.
    ''' </summary>
    Private Sub GestioneRecordSequenza(ByVal tipoOperazione As Integer, ByVal evId As Integer, ByVal vasRisultato As Integer, ByVal vasCO As String, ByVal vasNC As String, ByVal vasNA As String)

        Try

            '***** tipoOperazione = 1 --> salvataggio record
            If tipoOperazione = 1 Then

                '***** recupera rSequenza nel caso esista
                Dim rSequenza As XLookUp.ValutazioneAssistitaSequenzaRow = Me.dsSequenza.ValutazioneAssistitaSequenza _
                    .FindBycomCodicevasNumero(ClassMain.ElementoSelezionato.eleComma, _
                                              Me.valutazioneAssistita.progressivoElemento)

                '***** se il record esiste modifica
                If Not rSequenza Is Nothing Then

                    rSequenza.evId = evId
                    rSequenza.vasRisultato = vasRisultato
                    rSequenza.vasCO = vasCO
                    rSequenza.vasNC = vasNC
                    rSequenza.vasNA = vasNA

                Else
                    '***** se il record non esiste lo inserisce

                    '-----crea un nuovo record
                    Dim nvasr As XLookUp.ValutazioneAssistitaSequenzaRow _
                        = Me.dsSequenza.ValutazioneAssistitaSequenza.NewValutazioneAssistitaSequenzaRow

                    '-----lo compila
                    nvasr.comCodice = ClassMain.ElementoSelezionato.eleComma
                    nvasr.evId = evId
                    nvasr.vasNumero = Me.valutazioneAssistita.progressivoElemento
                    nvasr.vasRisultato = vasRisultato
                    nvasr.vasCO = vasCO
                    nvasr.vasNC = vasNC
                    nvasr.vasNA = vasNA
                    '-----lo aggiunge al dataset
                    Me.dsSequenza.ValutazioneAssistitaSequenza _
                        .AddValutazioneAssistitaSequenzaRow(nvasr)

                End If

            End If
            '***********************************

            '***** tipoOperazione = 2 --> cancellazione record
            If tipoOperazione = 2 Then

                '*****recupera il record da cancellare
                Dim rSequenza As XLookUp.ValutazioneAssistitaSequenzaRow = Me.dsSequenza.ValutazioneAssistitaSequenza _
                    .FindBycomCodicevasNumero(ClassMain.ElementoSelezionato.eleComma, _
                                              Me.valutazioneAssistita.progressivoElemento)
                '*****lo cancella
                If Not rSequenza Is Nothing Then
                    ' A row added during this session and not yet accepted is removed outright by
                    ' Delete rather than marked as deleted.
                    rSequenza.Delete()
                End If

            End If
            '***********************************

        Catch ex As Exception
            Dim c As Integer = 0
        End Try

    End Sub
    ''' <summary>
    ''' Records an element's answer in the shared ArVAElementi table under item and evId,
    ''' overwriting any earlier one. A single element stores 1 or 2 for yes or no; a multiple
    ''' element stores its computed risposta. Rows are never removed here, so answers on a branch
    ''' later abandoned through Indietro remain and are saved with the rest.
    ''' </summary>
    Private Sub GestioneRecordElementiValutativi(ByVal tipoOperazione As Integer, ByVal evId As Integer, ByVal risultato As Integer)

        Try


            '***** tipoOperazione = 1 --> salvataggio record
            If tipoOperazione = 1 Then

                Dim rVAElementi As XSalvataggio.ArVAElementiRow = _
                    ClassMain.dlSalvataggio.dsSalvataggio.ArVAElementi.FindBycomCodiceevId _
                        (ClassMain.ElementoSelezionato.eleComma, evId)

                Dim nVAElementi As XSalvataggio.ArVAElementiRow

                If Not rVAElementi Is Nothing Then
                    rVAElementi.vaeRisultato = risultato
                Else
                    nVAElementi = ClassMain.dlSalvataggio.dsSalvataggio _
                        .ArVAElementi.NewArVAElementiRow
                    nVAElementi.comCodice = ClassMain.ElementoSelezionato.eleComma
                    nVAElementi.evId = evId
                    nVAElementi.vaeRisultato = risultato
                    ClassMain.dlSalvataggio.dsSalvataggio.ArVAElementi _
                        .AddArVAElementiRow(nVAElementi)
                End If

            End If
            '***********************************

        Catch ex As Exception
            Dim c As Integer = 0
        End Try

    End Sub

#End Region

#Region " gestione fine valutazione "

    ''' <summary>
    ''' Ends a run. The overall result and merged comments are computed from the session's sequence
    ''' and written to ArValutazioneAssistita with status 1. Then the sequence and ticked answers
    ''' are copied into the archive tables and everything is saved. If the save throws, its message
    ''' has already been shown and the form stays open with the in-memory changes.
    ''' </summary>
    Private Sub GestoreFineValutazione()

        Dim risultato As Integer = CalcoloRisultatoTotale()
        Dim commentoTotaleCO As String = ""
        Dim commentoTotaleNC As String = ""
        Dim commentoTotaleNA As String = ""
        UnioneCommentiTotali(commentoTotaleCO, commentoTotaleNC, commentoTotaleNA)
        GestioneRecordValutazioneAssistita(1, risultato, 1, _
                                           commentoTotaleCO, _
                                           commentoTotaleNC, _
                                           commentoTotaleNA)
        ' Both transfers must come before SalvaDatiVAComma, which sends only what the archive
        ' tables hold at that moment.
        TrasferimentoDatiSequenza()
        TrasferisciDatiRisposteMultiple()
        Try
            SalvaDatiVAComma()
        Catch ex As Exception
            Exit Sub
        End Try
        flagannullachiusuraform = False
        Me.Close()

    End Sub
    ''' <summary>
    ''' Replaces the item's archived sequence with the session's. Every loaded ArVASequenza row is
    ''' deleted, and one row per session step is added, carrying only evId and vasNumero; the
    ''' comments are already merged into ArValutazioneAssistita. Reused vasNumero values are why
    ''' SalvaDatiVAComma sends deletions first.
    ''' </summary>
    Private Sub TrasferimentoDatiSequenza()

        Try

            '***** recupera il numero dei record di ArVASequenza - 1
            Dim max As Integer = ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza.Count - 1

            '***** cancella tutto
            For i As Integer = 0 To max
                ' Walks from the last index down. Delete on a row added since the last
                ' AcceptChanges removes it from the table at once, which would shift later rows
                ' under a forward index. Rows loaded from the database are only marked and stay in
                ' place.
                Dim nReg As XSalvataggio.ArVASequenzaRow = ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza(max - i)
                If Not nReg Is Nothing Then
                    nReg.Delete()
                End If
            Next

            '***** recupera il numero dei record di dsSequenza - 1
            max = dsSequenza.ValutazioneAssistitaSequenza.Count - 1

            '***** rigenera i dati
            For i As Integer = 0 To max
                Dim nRegOriginale As XLookUp.ValutazioneAssistitaSequenzaRow = dsSequenza.ValutazioneAssistitaSequenza(i)
                If Not nRegOriginale Is Nothing Then
                    Dim nReg As XSalvataggio.ArVASequenzaRow = ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza.NewArVASequenzaRow
                    nReg.comCodice = ClassMain.ElementoSelezionato.eleComma
                    nReg.evId = nRegOriginale.evId
                    nReg.vasNumero = nRegOriginale.vasNumero
                    ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza.AddArVASequenzaRow(nReg)
                End If
            Next

        Catch ex As Exception
            Dim c As Integer = 0
        End Try

    End Sub
    ''' <summary>
    ''' tipoOperazione 1 writes status, result and the three merged comments to the item's
    ''' ArValutazioneAssistita row, updating it or adding it. A value of 2 deletes that row. Errors
    ''' are swallowed without a message.
    ''' </summary>
    Private Sub GestioneRecordValutazioneAssistita(ByVal tipoOperazione As Integer, ByVal risultatovalutazione As Integer, ByVal stato As Integer, ByVal comCO As String, ByVal comNC As String, ByVal comNA As String)

        Try

            '***** tipoOperazione = 1 --> salvataggio record
            If tipoOperazione = 1 Then

                Dim rValAss As XSalvataggio.ArValutazioneAssistitaRow = ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita _
                    .FindBycomCodice(ClassMain.ElementoSelezionato.eleComma)

                If Not rValAss Is Nothing Then
                    rValAss.araStato = stato
                    rValAss.araRisultato = risultatovalutazione
                    rValAss.araCO = comCO
                    rValAss.araNC = comNC
                    rValAss.araNA = comNA
                Else
                    '***** se il record non esiste lo inserisce

                    '-----crea un nuovo record
                    Dim nReg As XSalvataggio.ArValutazioneAssistitaRow _
                        = ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.NewArValutazioneAssistitaRow

                    '-----lo compila
                    nReg.comCodice = ClassMain.ElementoSelezionato.eleComma
                    nReg.araStato = stato
                    nReg.araRisultato = risultatovalutazione
                    nReg.araCO = comCO
                    nReg.araNC = comNC
                    nReg.araNA = comNA

                    '-----lo aggiunge al dataset
                    ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita _
                        .AddArValutazioneAssistitaRow(nReg)

                End If

            End If
            '***********************************

            '***** tipoOperazione = 2 --> cancellazione record
            If tipoOperazione = 2 Then

                '*****recupera il record da cancellare
                Dim rValAss As XSalvataggio.ArValutazioneAssistitaRow = ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita _
                                    .FindBycomCodice(ClassMain.ElementoSelezionato.eleComma)
                '*****lo cancella
                If Not rValAss Is Nothing Then
                    rValAss.Delete()
                End If

            End If
            '***********************************

        Catch ex As Exception
            Dim c As Integer = 0
        End Try

    End Sub
    ''' <summary>
    ''' Joins the CO, NC and NA comments of every sequence row, in row order, into the three ByRef
    ''' strings. Entries are separated by a blank line, and empty comments are skipped. Returns 1 on
    ''' success, or 0 if an exception stops it, leaving the strings as far as they got.
    ''' </summary>
    Private Function UnioneCommentiTotali(ByRef comCO As String, ByRef comNC As String, ByRef comNA As String) As Integer

        Dim esito As Integer = 0

        Try

            '***** recupera il numero dei record della sequenza - 1
            Dim max As Integer = dsSequenza.ValutazioneAssistitaSequenza.Count - 1

            '***** rigenera i dati
            For i As Integer = 0 To max

                Dim nReg As XLookUp.ValutazioneAssistitaSequenzaRow = dsSequenza.ValutazioneAssistitaSequenza(i)

                If Not nReg Is Nothing Then
                    Dim sCO As String = ""
                    Dim sNC As String = ""
                    Dim sNA As String = ""

                    If Not IsDBNull(nReg.vasCO) Then sCO = nReg.vasCO
                    If Not IsDBNull(nReg.vasNC) Then sNC = nReg.vasNC
                    If Not IsDBNull(nReg.vasNA) Then sNA = nReg.vasNA

                    '-----CO
                    If sCO <> "" Then
                        If comCO <> "" Then
                            ' Example: CO comments "A", "" and "B" over three steps give "A", then
                            ' "A" followed by two line breaks and "B"; the empty middle comment
                            ' adds nothing.
                            comCO = comCO & System.Environment.NewLine & System.Environment.NewLine & sCO
                        Else
                            comCO = sCO
                        End If
                    End If

                    '-----NC
                    If sNC <> "" Then
                        If comNC <> "" Then
                            comNC = comNC & System.Environment.NewLine & System.Environment.NewLine & sNC
                        Else
                            comNC = sNC
                        End If
                    End If

                    '-----NA
                    If sNA <> "" Then
                        If comNA <> "" Then
                            comNA = comNA & System.Environment.NewLine & System.Environment.NewLine & sNA
                        Else
                            comNA = sNA
                        End If
                    End If

                End If

            Next

            esito = 1

        Catch ex As Exception
            esito = 0
        End Try

        Return esito

    End Function
    ''' <summary>
    ''' Maps the result codes of all steps to an overall result set by the worst code found. Any 2
    ''' gives 3; otherwise any 1 gives 2; otherwise any 3 gives 1; otherwise the result is 0. An
    ''' empty sequence or an error also gives 0.
    ''' </summary>
    Private Function CalcoloRisultatoTotale() As Integer

        Dim risultato As Integer = 0

        Try

            Dim nConForzatura As Integer = 0
            Dim nConMedio As Integer = 0
            Dim nConGrave As Integer = 0
            Dim nConNA As Integer = 0

            '***** recupera il numero dei record della sequenza - 1
            Dim max As Integer = dsSequenza.ValutazioneAssistitaSequenza.Count - 1

            '***** recupera i dati dal dataset
            For i As Integer = 0 To max

                Dim rReg As XLookUp.ValutazioneAssistitaSequenzaRow = dsSequenza.ValutazioneAssistitaSequenza(i)

                If Not rReg Is Nothing Then

                    Select Case rReg.vasRisultato

                        Case 0
                            '----nessuna scelta
                            nConForzatura = 1
                        Case 1
                            '----criticità marginale o soluzione parziale
                            nConMedio = 1
                        Case 2
                            '----criticità grave o soluzione non appicata
                            nConGrave = 1
                        Case 3
                            '----non applicabile
                            nConNA = 1

                    End Select
                End If

            Next

            '***** verifica la soglia più alta
            If nConGrave = 1 Then
                ' Example: steps with codes 1, 3 and 0 set nConMedio and nConNA. With no grave
                ' step the result is 2, and the NA check is skipped because the result is no
                ' longer 0.
                risultato = 3
            End If
            If risultato = 0 And nConMedio = 1 Then
                risultato = 2
            End If
            If risultato = 0 And nConNA = 1 Then
                risultato = 1
            End If

        Catch ex As Exception
            risultato = 0
        End Try

        Return risultato

    End Function

#End Region

#Region " gestione pulsanti salva interrompi e azzera "

    ''' <summary>
    ''' Writes result 0, status 2 and empty comments, and removes the archived sequence. Per-element
    ''' answers already in ArVAElementi are kept, but checked multiple-choice answers are not
    ''' transferred. No is the default button. On No the form stays open.
    ''' </summary>
    Private Sub GestioneSalvaInterrompiValutazione()

        'Conferma operazione di chiusura compilazione assistita con salvataggio
        Dim mBoxButtons As MessageBoxButtons = MessageBoxButtons.YesNo
        Dim dlgRes As DialogResult = MessageBox.Show _
            (Me, _
             "Salvando la valutazione assistita, verranno annullati i commenti del comma. Confermare il salvataggio dei dati della Valutazione Assistita?", _
             ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
             mBoxButtons, _
             MessageBoxIcon.Question, _
             MessageBoxDefaultButton.Button2 _
             )

        If dlgRes = System.Windows.Forms.DialogResult.No Then Exit Sub

        Try

            '***** annullo il risultato della valutazione assistita
            GestioneRecordValutazioneAssistita(1, 0, 2, "", "", "")

            '***** annullo e cancello i dati della sequenza (commenti)
            Dim max As Integer = ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza.Count - 1
            ' Deleted from the last index down, as in TrasferimentoDatiSequenza. The archived
            ' sequence is removed on save, and the session's steps are not transferred.
            For i As Integer = 0 To max
                Dim nReg As XSalvataggio.ArVASequenzaRow = ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza(max - i)
                If Not nReg Is Nothing Then
                    nReg.Delete()
                End If
            Next

            '***** salva i dati nel datacontainer
            SalvaDatiVAComma()

            flagannullachiusuraform = False
            Me.Close()

        Catch ex As Exception
            ' Reached after SalvaDatiVAComma has shown its error and rethrown; the form stays open
            ' with the in-memory changes.
            Dim c As Integer = 0
        End Try

    End Sub
    ''' <summary>
    ''' After confirmation, deletes every row of the four archive tables, which CaricaDatiVAComma
    ''' filled for this item only, then saves and closes. SalvaDatiVAComma still writes ArRiepilogo
    ''' according to the preference. Answering No keeps the form open.
    ''' </summary>
    Private Sub GestioneAzzeraValutazione()

        Dim max As Integer = 0

        'conferma l'operazione di azzeramento della valutazione assistita
        Dim mBoxButtons As MessageBoxButtons = MessageBoxButtons.YesNo
        Dim dlgRes As DialogResult = MessageBox.Show _
            (Me, _
             "Confermare l'azzeramento dei dati della Valutazione Assistita?", _
             ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
             mBoxButtons, _
             MessageBoxIcon.Question, _
             MessageBoxDefaultButton.Button2 _
             )

        If dlgRes = System.Windows.Forms.DialogResult.No Then Exit Sub

        Try

            '***** cancella i dati della valutazione assistita per comma
            '-memorizza il numero di righe da cancellare 
            max = ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.Count - 1
            '-esegue la cancellazione dal fondo all'inizio
            For i As Integer = 0 To max
                ' Each loop walks from the last index down, so Delete, which removes rows added in
                ' this session outright, never shifts a row not yet visited.
                Dim nReg As XSalvataggio.ArValutazioneAssistitaRow = ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita(max - i)
                If Not nReg Is Nothing Then nReg.Delete()
            Next

            '***** cancella i dati della valutazione assistita per elementi valutativi
            '-memorizza il numero di righe da cancellare 
            max = ClassMain.dlSalvataggio.dsSalvataggio.ArVAElementi.Count - 1
            '-esegue la cancellazione dal fondo all'inizio
            For i As Integer = 0 To max
                Dim nReg As XSalvataggio.ArVAElementiRow = ClassMain.dlSalvataggio.dsSalvataggio.ArVAElementi(max - i)
                If Not nReg Is Nothing Then nReg.Delete()
            Next

            '***** cancella i dati della risposte multiple della valutazione assistita
            '-memorizza il numero di righe da cancellare 
            max = ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte.Count - 1
            '-esegue la cancellazione dal fondo all'inizio
            For i As Integer = 0 To max
                Dim nReg As XSalvataggio.ArVARisposteRow = ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte(max - i)
                If Not nReg Is Nothing Then nReg.Delete()
            Next

            '***** cancella i dati della sequenza della valutazione assistita
            '-memorizza il numero di righe da cancellare 
            max = ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza.Count - 1
            '-esegue la cancellazione dal fondo all'inizio
            For i As Integer = 0 To max
                Dim nReg As XSalvataggio.ArVASequenzaRow = ClassMain.dlSalvataggio.dsSalvataggio.ArVASequenza(max - i)
                If Not nReg Is Nothing Then nReg.Delete()
            Next

            '***** salva i dati nel datacontainer
            SalvaDatiVAComma()

            flagannullachiusuraform = False
            Me.Close()

        Catch ex As Exception
            Dim c As Integer = 0
        End Try

    End Sub

#End Region

#End Region

#Region " Gestione Valutazione Singola "

    ''' <summary>
    ''' Stores the answer to a yes/no element and moves on. It needs exactly one box ticked. The
    ''' CheckedChanged handlers already keep the boxes exclusive, so the two guards only stop a
    ''' click that carries no valid answer.
    ''' </summary>
    Private Sub GestioneAvantiSingolo()

        'Se la valutazione va avanti solo se è stata selezionata
        'una delle due risposte
        If Not Me.chkSi.Checked And Not Me.chkNo.Checked Then
            Exit Sub
        End If

        'Se sono state selezionate risposte multiple esce
        If Me.chkSi.Checked And Me.chkNo.Checked Then
            Exit Sub
        End If

        Dim nCO As String = ""
        Dim nNC As String = ""
        Dim nNA As String = ""

        ' The chosen answer's result code decides which category receives its comment: 1 goes to
        ' CO, 2 to NC, 3 to NA and 0 to none. Example: No with evRisultatoNo 2 puts evCommentoNo
        ' in nNC and stores code 2 for this step.
        If Me.chkSi.Checked Then
            '-----imposta i commenti
            Select Case elementoValutativoCorrente.evRisultatoSi
                Case 0
                Case 1
                    nCO = elementoValutativoCorrente.evCommentoSi
                Case 2
                    nNC = elementoValutativoCorrente.evCommentoSi
                Case 3
                    nNA = elementoValutativoCorrente.evCommentoSi
            End Select
            '-----salva nella tabella temporanea di  valutazionea
            GestioneRecordSequenza(1, _
                                   elementoValutativoCorrente.evid, _
                                   elementoValutativoCorrente.evRisultatoSi, _
                                   nCO, nNC, nNA)
        Else
            '-----imposta i commenti
            Select Case elementoValutativoCorrente.evRisultatoNo
                Case 0
                Case 1
                    nCO = elementoValutativoCorrente.evCommentoNo
                Case 2
                    nNC = elementoValutativoCorrente.evCommentoNo
                Case 3
                    nNA = elementoValutativoCorrente.evCommentoNo
            End Select
            '-----salva nella tabella temporanea di  valutazione
            GestioneRecordSequenza(1, _
                                   elementoValutativoCorrente.evid, _
                                   elementoValutativoCorrente.evRisultatoNo, _
                                   nCO, nNC, nNA)

        End If

        '-----gestione tabella elementi valutativi
        Dim rispostaElementoValutativo As Integer = 0
        ' The element table stores the answer itself, 1 for yes and 2 for no, rather than the
        ' result code. This lets ImpostaSelezioneElementoValutativo tick the same box when the
        ' user returns.
        If Me.chkSi.Checked Then
            rispostaElementoValutativo = 1
        End If
        If Me.chkNo.Checked Then
            rispostaElementoValutativo = 2
        End If
        GestioneRecordElementiValutativi(1, elementoValutativoCorrente.evid, _
                                         rispostaElementoValutativo)


        '***** imposta dati elemento valutativo successivo
        If Me.chkSi.Checked Then
            ' This step's row was already written under the current number, so the number is
            ' raised only afterwards. The new element is loaded before
            ' MostraElementoValutativoCorrente, which reads both the element and the number.
            If elementoValutativoCorrente.evDestinazioneSi <> 0 Then
                Dim evID As Integer = elementoValutativoCorrente.evDestinazioneSi
                ImpostaDatiElementoValutativoCorrente(evID)
                Me.valutazioneAssistita.progressivoElemento = _
                    Me.valutazioneAssistita.progressivoElemento + 1
                MostraElementoValutativoCorrente()
            Else
                GestoreFineValutazione()
            End If
        Else
            If elementoValutativoCorrente.evDestinazioneNo <> 0 Then
                Dim evID As Integer = elementoValutativoCorrente.evDestinazioneNo
                ImpostaDatiElementoValutativoCorrente(evID)
                Me.valutazioneAssistita.progressivoElemento = _
                    Me.valutazioneAssistita.progressivoElemento + 1
                MostraElementoValutativoCorrente()
            Else
                GestoreFineValutazione()
            End If
        End If



    End Sub
    ''' <summary>
    ''' Avanti is already disabled by MostraElementoValutativoCorrente, and clearing the boxes keeps
    ''' it so. Restoring a stored answer then ticks a box whose handler enables Avanti again.
    ''' </summary>
    Private Sub MostraElementoValutativoSingolo()

        '***** imposta i dati
        Me.utcValutazioneAssistita.Tabs("singola").Text = "Domanda " _
            & Me.valutazioneAssistita.progressivoElemento.ToString
        Me.txtTitoloSingola.Text = Me.elementoValutativoCorrente.evtitolo
        Me.txtTestoSingola.Text = Me.elementoValutativoCorrente.evTesto

        '***** resetta i dati
        Me.chkSi.Checked = False
        Me.chkNo.Checked = False

        ' imposta l'eventuale elemento selezionato
        ImpostaSelezioneElementoValutativo()

        '***** mostra elemento valutativo singolo
        Me.utcValutazioneAssistita.Tabs("multipla").Visible = False
        Me.utcValutazioneAssistita.Tabs("singola").Visible = True

    End Sub
    ''' <summary>
    ''' Ticks chkSi for a stored 1 and chkNo for a stored 2. Any other value, such as a 0 written
    ''' for a multiple element, leaves both clear. Errors are swallowed.
    ''' </summary>
    Private Sub ImpostaSelezioneElementoValutativo()

        Try

            ''***** imposta selezione elementi valutativi
            Dim rVaElementi As XSalvataggio.ArVAElementiRow = _
                ClassMain.dlSalvataggio.dsSalvataggio.ArVAElementi.FindBycomCodiceevId _
                    (ClassMain.ElementoSelezionato.eleComma, Me.elementoValutativoCorrente.evid)
            If Not rVaElementi Is Nothing Then
                '-pulsante per la risposta affermativa
                If rVaElementi.vaeRisultato = 1 Then chkSi.Checked = True
                '-pulsante per la risposta negativa
                If rVaElementi.vaeRisultato = 2 Then chkNo.Checked = True
            End If

        Catch ex As Exception
            Dim c As Integer = 0
        End Try

    End Sub

#End Region

#Region "Gestione Valutazione Multipla "

    ''' <summary>
    ''' Sorts the ids inside each accepted combination so they can be compared with the sorted
    ''' ticks. Groups are separated by spaces and ids by commas, and group order is kept. Example:
    ''' "3,1 5,2,4" becomes "1,3 2,4,5". An empty input, or any piece that cannot be converted to
    ''' Integer, gives "".
    ''' </summary>
    Private Function RicreaListaRisultatiOrdinata(ByVal risultatiOriginali As String) As String

        Dim risultatiRicreati As String = ""

        Try

            If risultatiOriginali <> "" Then

                Dim nGruppo() As String = risultatiOriginali.Split(CType(" ", Char))

                'Per ogni codice di soglia
                For i As Integer = 0 To nGruppo.Length - 1

                    Dim nVal() As String = nGruppo(i).Split(CType(",", Char))

                    Dim nInt(nVal.Length - 1) As Integer

                    'Trasformazione in Int
                    For j As Integer = 0 To nVal.Length - 1
                        nInt(j) = CType(nVal(j), Integer)
                    Next

                    'Sort 
                    Array.Sort(nInt)

                    'Ricostruzione lista risultati ordinati
                    Dim nListaSingolaSoglie As String = ""

                    nGruppo(i) = ""

                    For j As Integer = 0 To nInt.Length - 1

                        nGruppo(i) = nGruppo(i) + nInt(j).ToString

                        'separatore
                        If j <> nInt.Length - 1 Then
                            nGruppo(i) = nGruppo(i) + ","
                        End If

                    Next

                Next

                For i As Integer = 0 To nGruppo.Length - 1

                    risultatiRicreati = risultatiRicreati + nGruppo(i).ToString

                    'separatore
                    If i <> nGruppo.Length - 1 Then
                        risultatiRicreati = risultatiRicreati + " "
                    End If

                Next

            End If

        Catch ex As Exception
            risultatiRicreati = ""
        End Try

        Return risultatiRicreati

    End Function
    ''' <summary>
    ''' Judges a multiple element by its sub-elements. A sub-element with at least one ticked answer
    ''' conforms when its ticked ids, ascending, equal one whole group of its emRisultati; otherwise
    ''' it fails. Any failure makes the element's result 2, otherwise it is 1. Sub-elements with no
    ''' ticks count for neither. The result then picks the yes or no destination.
    ''' </summary>
    Private Sub GestioneAvantiMultiplo()

        'Se non sono state selezionare risposte allora non esce
        Dim esito As Boolean = VerificaConfermaAvanzamentoElementoMultiplo()
        If Not esito Then
            Dim mBoxButtons As MessageBoxButtons = MessageBoxButtons.OK
            Dim dlgRes As DialogResult = MessageBox.Show _
                (Me, _
                 "Per proseguire è necessario rispondere ad almeno un quesito.", _
                 ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                 mBoxButtons, _
                 MessageBoxIcon.Exclamation, _
                 MessageBoxDefaultButton.Button1 _
                 )
            Exit Sub
        End If

        Dim nCO As String = ""
        Dim nNC As String = ""
        Dim nNA As String = ""

        '*****recupera per l'elemento multiplo corrente gli elementi multipli in righe multiple

        Dim risposta As Integer = 0

        ' dvEm is the view bound to the grid, so sub-elements are judged and listed in emOrdine
        ' order.
        For i As Integer = 0 To dvEm.Count - 1

            'Recupero id elemento multiplo corrente
            Dim emId As Integer = CInt(dvEm(i)("emId"))

            'Recupera gli elementi interni all'ennesimo elemento multiplo
            Dim dRiska As String = "comCodice = '" & ClassMain.ElementoSelezionato.eleComma & _
                "' and evId = '" & Me.elementoValutativoCorrente.evid.ToString & _
                "' and emId = '" & emId.ToString & _
                "' and varStato = true"

            ' The view is sorted by rmId, so the list built below is ascending, like the groups
            ' returned by RicreaListaRisultatiOrdinata.
            Dim dv As New DataView(dsSequenza.Tables("VARisposteMultiple"), dRiska, "rmId", DataViewRowState.CurrentRows)

            ' Both sides are padded with spaces so that only a whole group matches. Example:
            ' emRisultati "5,2 7" gives " 2,5 7 ". Ticks on 5 and 2 give " 2,5 ", which is found.
            ' A tick on 7 alone gives " 7 ", also found. Ticks on 2 and 7 give " 2,7 ", which is
            ' not found, so the sub-element fails.
            If dv.Count <> 0 Then

                'crea lista ordinata risposte selezionate
                Dim risultatoSezione As String = " " & RicreaListaRisultatiOrdinata(CStr(dvEm(i)("emRisultati"))) & " "

                'cerca la stringa nel risultato della sezione
                Dim stringaRicerca As String = ""

                '***** creazione della stringa di ricerca
                For j As Integer = 0 To dv.Count - 1

                    stringaRicerca = stringaRicerca + CStr(dv(j)("rmId"))

                    'separatore
                    If j <> dv.Count - 1 Then
                        stringaRicerca = stringaRicerca + ","
                    End If

                Next

                '***** ricerca positiva della stringa di ricerca
                If risultatoSezione.IndexOf(" " & stringaRicerca & " ") >= 0 Then

                    ' A failure already recorded is never overwritten by a later match, so one
                    ' failing sub-element decides the result.
                    If risposta <> 2 Then 'priorità criticità
                        risposta = 1
                    End If

                    ' Each conforming sub-element adds its title and one "-" line per ticked
                    ' answer to the CO text. Failing sub-elements add the same layout to NC.
                    nCO = nCO & System.Environment.NewLine & _
                        CStr(dvEm(i)("emTitolo")) & _
                        System.Environment.NewLine & System.Environment.NewLine

                    For j As Integer = 0 To dv.Count - 1
                        nCO = nCO & "-" & CStr(dv(j)("rmTitolo")) & System.Environment.NewLine
                    Next

                Else

                    risposta = 2

                    nNC = nNC & System.Environment.NewLine & _
                        CStr(dvEm(i)("emTitolo")) & _
                        System.Environment.NewLine & System.Environment.NewLine

                    For j As Integer = 0 To dv.Count - 1
                        nNC = nNC & "-" & CStr(dv(j)("rmTitolo")) & System.Environment.NewLine
                    Next

                End If

            End If

        Next


        '***** elabora il commento per il comma
        If nCO <> "" Then
            ' A category that received any sub-element text is headed by the element's comment:
            ' evCommentoSi for CO and evCommentoNo for NC. nNA always stays empty for multiple
            ' elements.
            nCO = elementoValutativoCorrente.evCommentoSi & System.Environment.NewLine & nCO
        End If
        If nNC <> "" Then
            nNC = elementoValutativoCorrente.evCommentoNo & System.Environment.NewLine & nNC
        End If

        '***** memorizza i risultati temporanei delle risposte multiple
        GestioneRecordSequenza(1, elementoValutativoCorrente.evid, _
                               risposta, nCO, nNC, nNA)

        '***** memorizza il risultato dell'elemento valutativo
        GestioneRecordElementiValutativi(1, elementoValutativoCorrente.evid, _
                                         risposta)

        '***** imposta dati elemento valutativo successivo
        If risposta = 1 Then
            ' Only a result of 1 follows the yes destination. A result of 2 follows the no
            ' destination, and so does 0, which occurs if no sub-element in dvEm had ticks.
            If elementoValutativoCorrente.evDestinazioneSi <> 0 Then
                Dim evID As Integer = elementoValutativoCorrente.evDestinazioneSi
                ImpostaDatiElementoValutativoCorrente(evID)
                Me.valutazioneAssistita.progressivoElemento = _
                    Me.valutazioneAssistita.progressivoElemento + 1
                MostraElementoValutativoCorrente()
            Else
                GestoreFineValutazione()
            End If
        Else
            If elementoValutativoCorrente.evDestinazioneNo <> 0 Then
                Dim evID As Integer = elementoValutativoCorrente.evDestinazioneNo
                ImpostaDatiElementoValutativoCorrente(evID)
                Me.valutazioneAssistita.progressivoElemento = _
                    Me.valutazioneAssistita.progressivoElemento + 1
                MostraElementoValutativoCorrente()
            Else
                GestoreFineValutazione()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Binds the sub-element grid to this element's rows, selects the first row and binds the
    ''' answers grid to it. Avanti is enabled at once, because whether any answer is ticked is
    ''' checked only when it is clicked.
    ''' </summary>
    Private Sub MostraElementoValutativoMultiplo()

        '***** imposta i dati
        Me.utcValutazioneAssistita.Tabs("multipla").Text = "Domanda " _
            & Me.valutazioneAssistita.progressivoElemento.ToString
        Me.txtTitoloMultipla.Text = Me.elementoValutativoCorrente.evtitolo

        '***** carica i dati nella griglia gestendo il focus e i colori
        Dim dFilter As String = "comCodice = '" & ClassMain.ElementoSelezionato.eleComma & _
            "' and evId = '" & Me.elementoValutativoCorrente.evid.ToString & _
            "'"
        Dim dv As New DataView(Me.dsSequenza.Tables("VAElementiMultipli"), _
            dFilter, _
            "emOrdine", _
            DataViewRowState.CurrentRows)

        Me.dvEm = dv

        Me.grdElementiMultipli.DataSource = Me.dvEm

        Dim nRow As Infragistics.Win.UltraWinGrid.UltraGridRow

        'gestione focus e colori
        If Me.grdElementiMultipli.Rows.Count > 0 Then
            '----seleziona e imposta il focus sulla prima riga
            nRow = Me.grdElementiMultipli.Rows(0)
            ' Both ActiveRow and Selected are set, so AggiornaGrigliaRisposteMultiple, which reads
            ' the selected rows, finds this row.
            Me.grdElementiMultipli.ActiveRow = nRow
            nRow.Selected = True
        End If

        '***** aggiorna Grid Risposte Multiple
        AggiornaGrigliaRisposteMultiple()

        'mostra pulsanti per azioni di avanzamento
        Me.btnAvanti.Enabled = True


        '***** mostra elemento valutativo multiplo
        Me.utcValutazioneAssistita.Tabs("singola").Visible = False
        Me.utcValutazioneAssistita.Tabs("multipla").Visible = True

    End Sub
    ''' <summary>
    ''' Rebinds the answers grid only when exactly one sub-element row is selected. With none or
    ''' several selected, emId stays 0 and the grid keeps its previous view. The answers are
    ''' VARisposteMultiple rows, whose varStato is what GestioneAvantiMultiplo and
    ''' VerificaConfermaAvanzamentoElementoMultiplo read.
    ''' </summary>
    Private Sub AggiornaGrigliaRisposteMultiple()

        '***** aggiorno la griglia risposte multiple
        Dim emId As Integer = 0

        'recupero la riga selezionata
        Dim rowsSelected As Infragistics.Win.UltraWinGrid.SelectedRowsCollection = Me.grdElementiMultipli.Selected.Rows

        If rowsSelected.Count = 1 Then
            Dim nRow As Infragistics.Win.UltraWinGrid.UltraGridRow = rowsSelected(0)
            Me.grdElementiMultipli.ActiveRow = nRow
            emId = CInt(nRow.Cells("emId").Value)
        End If

        If emId <> 0 Then
            ' imposto i dati risposte multiple
            Dim dFilter As String = "comCodice = '" & ClassMain.ElementoSelezionato.eleComma & _
                "' and evId = '" & Me.elementoValutativoCorrente.evid.ToString & _
                "' and emId = '" & emId.ToString & _
                "'"
            Dim dv As New DataView(Me.dsSequenza.Tables("VARisposteMultiple"), _
                dFilter, _
                "rmOrdine", _
                DataViewRowState.CurrentRows)

            Me.dvRm = dv

            Me.grdRisposteMultiple.DataSource = Me.dvRm

        End If

    End Sub
    ''' <summary>
    ''' Copies all of this item's sub-elements from the module table into
    ''' dsSequenza.VAElementiMultipli for the whole session. MostraElementoValutativoMultiplo later
    ''' filters them per element.
    ''' </summary>
    Private Sub CaricaDatiElementiMultipli()

        '***** svuota tabella risultati
        Me.dsSequenza.VAElementiMultipli.Clear()

        '***** carica tabella elementi multipli
        Dim nFiltro As String = "comCodice = '" & ClassMain.ElementoSelezionato.eleComma & "'"
        ' This local dvEm hides the form field of the same name, so the field is not touched here.
        Dim dvEm As New DataView(ClassMain.dlModulo.dsModulo.Tables("ElementiMultipli"), _
            nFiltro, _
            "comCodice, evId, emOrdine", _
            DataViewRowState.CurrentRows)

        For i As Integer = 0 To dvEm.Count - 1
            Dim rows As XLookUp.VAElementiMultipliRow = Me.dsSequenza.VAElementiMultipli.NewVAElementiMultipliRow
            rows.comCodice = CStr(dvEm(i)("comCodice"))
            rows.evId = CInt(dvEm(i)("evId"))
            rows.emId = CInt(dvEm(i)("emId"))
            rows.emOrdine = CInt(dvEm(i)("emOrdine"))
            rows.emRisultati = CStr(dvEm(i)("emRisultati"))
            rows.emTitolo = CStr(dvEm(i)("emTitolo"))
            Me.dsSequenza.VAElementiMultipli.AddVAElementiMultipliRow(rows)
        Next

    End Sub
    ''' <summary>
    ''' Copies this item's answers from the module table into VARisposteMultiple, all unticked, then
    ''' ticks those that have a nonzero varStato in ArVARisposte. CaricaDatiVAComma must have filled
    ''' ArVARisposte first. Archive rows with no matching answer are ignored.
    ''' </summary>
    Private Sub CaricaDatiRisposteMultiple()

        '***** svuota tabella risultati
        Me.dsSequenza.VARisposteMultiple.Clear()

        '***** carica tabella risposte multiple
        Dim nFiltro As String = "comCodice = '" & ClassMain.ElementoSelezionato.eleComma & "'"
        Dim dvrm As New DataView(ClassMain.dlModulo.dsModulo.Tables("RisposteMultiple"), _
            nFiltro, _
            "comCodice, evId, emId, rmOrdine", _
            DataViewRowState.CurrentRows)

        For i As Integer = 0 To dvrm.Count - 1
            Dim rows As XLookUp.VARisposteMultipleRow = Me.dsSequenza.VARisposteMultiple.NewVARisposteMultipleRow
            rows.comCodice = CStr(dvrm(i)("comCodice"))
            rows.evId = CInt(dvrm(i)("evId"))
            rows.emId = CInt(dvrm(i)("emId"))
            rows.rmId = CInt(dvrm(i)("rmId"))
            rows.rmOrdine = CInt(dvrm(i)("rmOrdine"))
            rows.rmTitolo = CStr(dvrm(i)("rmTitolo"))
            rows.varStato = False
            Me.dsSequenza.VARisposteMultiple.AddVARisposteMultipleRow(rows)
        Next

        '***** carica risposte multiple se esistono
        For i As Integer = 0 To ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte.Count - 1
            Dim rRispArchivio As XSalvataggio.ArVARisposteRow = _
                ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte(i)
            Dim rSequenza As XLookUp.VARisposteMultipleRow = _
                Me.dsSequenza.VARisposteMultiple.FindByrmIdemIdevIdcomCodice(rRispArchivio.rmId, _
                                                                             rRispArchivio.emId, _
                                                                             rRispArchivio.evId, _
                                                                             rRispArchivio.comCodice)
            If Not rSequenza Is Nothing Then
                If rRispArchivio.varStato <> 0 Then
                    rSequenza.varStato = True
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' Makes ArVARisposte match the session's ticks for every answer of the item. A ticked answer
    ''' gets an archive row with varStato 1, either added or changed from 0. An unticked answer
    ''' loses its archive row. Example: an answer ticked at load and unticked now has its row
    ''' deleted, and SalvaDatiVAComma then deletes it in the database.
    ''' </summary>
    Private Sub TrasferisciDatiRisposteMultiple()

        'Trasferisce i risultati nell'archivio

        Dim max1 As Integer = Me.dsSequenza.VARisposteMultiple.Count - 1

        For i As Integer = 0 To Me.dsSequenza.VARisposteMultiple.Count - 1

            Dim rm As XLookUp.VARisposteMultipleRow = _
                Me.dsSequenza.VARisposteMultiple(max1 - i)
            Dim rs As XSalvataggio.ArVARisposteRow = _
                ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte _
                    .FindBycomCodiceemIdevIdrmId(rm.comCodice, rm.emId, rm.evId, rm.rmId)

            If Not rs Is Nothing Then
                If rm.varStato Then
                    If rs.varStato = 0 Then
                        rs.varStato = 1
                    End If
                Else
                    rs.Delete()
                End If
            Else
                If rm.varStato Then
                    Dim ars As XSalvataggio.ArVARisposteRow = _
                        ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte.NewArVARisposteRow
                    ars.comCodice = rm.comCodice
                    ars.evId = rm.evId
                    ars.emId = rm.emId
                    ars.rmId = rm.rmId
                    ars.varStato = 1
                    ClassMain.dlSalvataggio.dsSalvataggio.ArVARisposte.AddArVARisposteRow(ars)
                End If
            End If

        Next


    End Sub
    ''' <summary>
    ''' True when any answer of the current element is ticked, in any of its sub-elements;
    ''' GestioneAvantiMultiplo refuses to advance otherwise.
    ''' </summary>
    Private Function VerificaConfermaAvanzamentoElementoMultiplo() As Boolean

        Dim esito As Boolean = False

        Dim nRiska As String = "comCodice = '" & ClassMain.ElementoSelezionato.eleComma & _
            "' and evId = '" & Me.elementoValutativoCorrente.evid.ToString & _
            "' and varStato = true"
        Dim dv As New DataView(dsSequenza.Tables("VARisposteMultiple"), nRiska, "rmOrdine", DataViewRowState.CurrentRows)

        If dv.Count <> 0 Then
            esito = True
        End If

        Return esito

    End Function

#End Region

End Class
