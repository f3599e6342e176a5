' Imports a previous-version risk analysis file (.arx), a technical file (.ftx), or both, into a
' new .vf5 save database through a five-step wizard. The wizard step lives in
' statoImportazione.impSequenzaWizard, and ControllerWizard applies it to the tabs and buttons;
' step five copies the text boxes into statoImportazione. Starting the import runs
' ControlloElementiImportazione and then ImportazioneDocumento. ImportazioneDocumento copies the
' empty save file of the version-2 evaluation module, reads both files into line arrays, rejoins
' broken lines, and loads mapping schemas from the module's Variabili table. It then writes rows
' into the save tables one stage at a time. Each stage runs only if no error has occurred and the
' cancel flag is clear; on error or cancellation the caller deletes the destination file.
Imports System.Text.RegularExpressions
Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' The form keeps its state in fields. statoImportazione holds the wizard step, the three paths,
''' the section-one source and the running and cancelled flags. The schema ArrayLists are rebuilt on
''' every import. alValutazioneCommi, alEVDB and alRMDB are filled by the risk analysis stages and
''' read by the final save stage. Everything runs on the UI thread, so the UI stays responsive and
''' cancellation takes effect only through the Application.DoEvents calls made at each stage and in
''' ScriviLog.
''' </summary>
Public Class FrmImportaVersionePrecedente

    'Struttura di importazione
    Private statoImportazione As ClassMain.StrImportazione
    'Chiusura programmata
    Private flagannullachiusuraform As Boolean = False

    'Array Schemi Importazione versione precedente
    Private alFTARElementiCompilativi As ArrayList
    ''' <summary>
    ''' One line of the VPFTAR_ElementiCompilativi schema. pagina and campo are compared with the
    ''' first two tab-separated columns of a section-one line, and codice becomes ecCodice of the
    ''' ElementiCompilativi row that stores that line's third column.
    ''' </summary>
    Private Structure StrVPFTARElementiCompilativi
        Public pagina As String
        Public campo As String
        Public codice As String
    End Structure

    ''' <summary>
    ''' Filled by CaricaSchemaFTCommiValutazione. Each entry links a technical file page to the
    ''' comCodice that receives the conforme, sicurezza, commento and app values found on that page.
    ''' </summary>
    Private alFTCommiValutazione As ArrayList
    Private Structure StrVPFTCommiValutazione
        Public pagina As String
        Public codice As String
    End Structure

    ''' <summary>
    ''' Filled by CaricaSchemaFTAllegati. Each entry expands into numero numbered attachment pages,
    ''' and each one is saved as an FtAllegati row under codice.
    ''' </summary>
    Private alFTAllegati As ArrayList
    ''' <summary>
    ''' numero sets how many page keys are built as pagina &amp; "-0" &amp; n for n = 1 to numero.
    ''' For example, pagina "p" with numero 2 searches "p-01" and "p-02".
    ''' </summary>
    Private Structure StrVPFTAllegati
        Public pagina As String
        Public codice As String
        Public numero As Integer
    End Structure

    ''' <summary>
    ''' Filled by CaricaSchemaARCommentiCommi. Each entry covers numeroComma commas of one page;
    ''' comma p is stored under codice &amp; "_" &amp; p, and its keys are built with
    ''' componinumeroComma.
    ''' </summary>
    Private alARCommentiCommi As ArrayList
    Private Structure StrVPARCommentiCommi
        Public pagina As String
        Public codice As String
        Public numeroComma As Integer
    End Structure

    ''' <summary>
    ''' Filled by CaricaSchemaARElementiMultipli and searched only by DecodificaElmentoMultiplo,
    ''' which matches pagina, multipla and seq and returns the whole entry.
    ''' </summary>
    Private alARElementiMultipli As ArrayList
    ''' <summary>
    ''' The struct holds the six columns of the VPAR_ElementiMultipli schema in file order. An entry
    ''' whose em is 0 is treated by the caller as not found, so em must be non-zero for a mapping to
    ''' take effect.
    ''' </summary>
    Private Structure StrVPARElementiMultipli
        Public pagina As String
        Public multipla As String
        Public codice As String
        Public ev As Integer
        Public seq As Integer
        Public em As Integer
    End Structure

    ''' <summary>
    ''' Filled by CaricaSchemaARElementiValutativi. pagina and campo locate one risk analysis line,
    ''' codice is the comma code whose state is updated, and ev is added to each answer's position
    ''' to find the evId row.
    ''' </summary>
    Private alARElementiValutativi As ArrayList
    Private Structure StrVPARElementiValutativi
        Public pagina As String
        Public campo As String
        Public codice As String
        Public ev As Integer
    End Structure

    ''' <summary>
    ''' Filled by CaricaSchemaARNoteBranotix. Each entry reads the conforme, nonconforme and
    ''' nonapplicabile lines of one page into the VU texts of the comma codice &amp; "_" &amp;
    ''' numerocomma.
    ''' </summary>
    Private alARNoteBranotix As ArrayList
    Private Structure StrVPARNoteBranotix
        Public pagina As String
        Public codice As String
        Public numerocomma As Integer
    End Structure

    ''' <summary>
    ''' Filled by CaricaSchemaARRisposteMultiple and searched by DecodificaRispostaMultipla. An
    ''' answer number from the old file is matched against rmold together with codice, ev and em,
    ''' and the entry's rm is what gets saved.
    ''' </summary>
    Private alARRisposteMultiple As ArrayList
    ''' <summary>
    ''' progressivo comes from the fifth schema column and rmold and rm from the sixth and seventh;
    ''' the fourth column is not read. An entry with rm 0 makes the answer be skipped.
    ''' </summary>
    Private Structure StrVPARRisposteMultiple
        Public codice As String
        Public ev As Integer
        Public em As Integer
        Public progressivo As Integer
        Public rmold As Integer
        Public rm As Integer
    End Structure

    'Strutture di appoggio per la valutazione
    Private alValutazioneCommi As ArrayList
    ''' <summary>
    ''' Working state for one comma of type "V", created in the Analisi preparation stage. stato 1
    ''' marks a comma to be saved. risultato takes 3, 2 or 1 for nconf, conf or napp. The VA texts
    ''' come from the CommentiCommi stage, the VU texts from the NoteBranotix stage, and
    ''' NonApplicabileManuale from an answer list starting with "003".
    ''' </summary>
    Private Structure StrValComma
        Public codice As String
        Public risultato As Integer
        Public stato As Integer
        Public VAtestoCO As String
        Public VAtestoNC As String
        Public VAtestoNA As String
        Public VUtestoCO As String
        Public VUtestoNC As String
        Public VUtestoNA As String
        Public NonApplicabileManuale As Boolean
    End Structure

    ''' <summary>
    ''' Answers resolved from the ElementiValutativi stage. Only entries whose ris is "si" or "no"
    ''' are added, and the save stage turns them into vaeRisultato 1 or 2.
    ''' </summary>
    Private alEVDB As ArrayList
    Private Structure StrEVDB
        Public codice As String
        Public ev As Integer
        Public ris As String
    End Structure

    ''' <summary>
    ''' Multiple answers collected in the RisposteMultiple stage, one per decoded answer, each saved
    ''' as an ArVARisposte row with varStato 1.
    ''' </summary>
    Private alRMDB As ArrayList
    Private Structure StrRMDB
        Public codice As String
        Public ev As Integer
        Public em As Integer
        Public rm As Integer
        Public stato As Integer
    End Structure

    ''' <summary>
    ''' InizializzaImportazione must run first, because ControllerWizard reads the step number that
    ''' it sets to 1.
    ''' </summary>
    Private Sub FrmImportaVersionePrecedente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Inizializzazione form di importazione
        InizializzaImportazione()
        'Controlla stato wizard
        ControllerWizard()
    End Sub

    ''' <summary>
    ''' Annulla and Fine carry DialogResult Cancel in the designer and close the form. Nothing sets
    ''' flagannullachiusuraform, so only a running import keeps the form open.
    ''' </summary>
    Private Sub FrmImportaVersionePrecedente_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        'Controllo chiusura per procedura wizard
        If flagannullachiusuraform Then
            'annulla chiusura
            e.Cancel = True
            'Reset flag
            flagannullachiusuraform = False
        End If
        'Se è in corso l'importazione non fa chiudere la form
        If statoImportazione.impEsecuzioneImportazioneInCorso Then
            ' While an import runs, every close request is refused, including the window close
            ' box.
            e.Cancel = True
            'Reset flag
            flagannullachiusuraform = False
        End If
    End Sub

    ''' <summary>
    ''' When the dialog is cancelled the helper returns an empty string, so cancelling clears a path
    ''' chosen earlier.
    ''' </summary>
    Private Sub btnSfogliaFileAnalisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaFileAnalisi.Click
        Try
            txtFileAnalisi.Text = SelezioneFileDaImportareAnalisi()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same behaviour as the analysis browse button: a cancelled dialog empties txtFileFascicolo.
    ''' </summary>
    Private Sub btnSfogliaFileFascicolo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaFileFascicolo.Click
        Try
            txtFileFascicolo.Text = SelezioneFileDaImportareFascicolo()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The chosen path is only stored in the text box here. It reaches statoImportazione when step
    ''' five runs AssegnaParametriImportazione.
    ''' </summary>
    Private Sub btnSfogliaFileSalvataggio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaFileSalvataggio.Click
        Try
            txtFileSalvataggio.Text = SelezioneFileSalvataggio()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' AvviaProcessoImportazione resets the UI itself when it fails, so the empty handler only
    ''' keeps an exception from reaching the form.
    ''' </summary>
    Private Sub btnAvviaOperazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvviaOperazione.Click
        Try
            'Avvia importazione nuova versione
            AvviaProcessoImportazione()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The flag set here is read by ImportazioneDocumento before each stage. This click can only
    ''' run while the import is going because every stage and ScriviLog call Application.DoEvents.
    ''' StatoUIAvviaImportazione clears the flag when an import starts.
    ''' </summary>
    Private Sub btnAnnullaOperazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnullaOperazione.Click
        Try
            'Interrompe l'importazione, flag su statoImportazione
            statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = True
            'Disabilito il pulsante per annullare l'operazione
            btnAnnullaOperazione.Enabled = False

        Catch ex As Exception
            'Riabilito il pulsante per annullare l'operazione
            btnAnnullaOperazione.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' During an import this button is disabled by StatoUIAvviaImportazione, and the Closing
    ''' handler would refuse the close anyway.
    ''' </summary>
    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Try
            flagannullachiusuraform = False
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndietro.Click
        ' The step never goes below 1 because ControllerWizard disables Indietro on step 1.
        Try
            'Torna indietro di uno il contatore della wizard e controlla lo stato della procedura
            statoImportazione.impSequenzaWizard -= 1
            ControllerWizard()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click
        ' The step never goes above 5 because ControllerWizard disables Avanti on step 5.
        Try
            'Aumenta di uno il contatore della wizard e controlla lo stato della procedura
            statoImportazione.impSequenzaWizard += 1
            ControllerWizard()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFine.Click
        ' Enabled only by StatoUIFineImportazione after a successful import.
        Try
            'Chiude la form
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    'Varie routine
    Private Sub InizializzaImportazione()
        ' Clears the paths and both flags and sets the section-one source to "analisi".
        ' SelezionaOpzioniImportazione then copies that source into the radio buttons, so the form
        ' opens with the analysis option checked.
        Try
            'Passo 1
            statoImportazione.impSequenzaWizard = 1
            statoImportazione.impFileAnalisi = ""
            statoImportazione.impFileFascicolo = ""
            statoImportazione.impFileDestinazione = ""
            statoImportazione.impEsecuzioneImportazioneInCorso = False
            statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False
            'Sezione Uno - Analsi dei Rischi, Fascicolo Tecnico
            statoImportazione.impSelezioneImportazioneSezioneUno = "analisi"
            'Carica opzioni importazione sezione uno
            SelezionaOpzioniImportazione()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Hides every tab and then shows the tab that matches the current step. A step outside 1 to 5
    ''' leaves all tabs hidden and the buttons unchanged. Only step five touches btnAvviaOperazione,
    ''' and it re-reads the inputs every time that step is entered.
    ''' </summary>
    Private Sub ControllerWizard()
        Try
            'Nasconde tutti i tab
            Dim ir As Integer
            ' Hiding everything first means only one tab is visible after any transition,
            ' whichever direction the step moved.
            For ir = 0 To Me.utcImportazioneVersionePrecedente.Tabs.Count - 1
                Me.utcImportazioneVersionePrecedente.Tabs(ir).Visible = False
            Next
            'Gestione visualizzaizone tab per ogni passo del wizard
            Select Case statoImportazione.impSequenzaWizard
                Case 1
                    'Mette visibile il tab uno
                    Me.utcImportazioneVersionePrecedente.Tabs(0).Visible = True
                    'Setta pulsanti
                    Me.btnIndietro.Enabled = False
                    Me.btnAnnulla.Enabled = True
                    Me.btnAvanti.Enabled = True
                    Me.btnFine.Enabled = False
                Case 2
                    'Mette visibile il tab Due
                    Me.utcImportazioneVersionePrecedente.Tabs(1).Visible = True
                    'Setta pulsanti
                    Me.btnIndietro.Enabled = True
                    Me.btnAnnulla.Enabled = True
                    Me.btnAvanti.Enabled = True
                    Me.btnFine.Enabled = False
                Case 3
                    'Mette visibile il tab Tre
                    Me.utcImportazioneVersionePrecedente.Tabs(2).Visible = True
                    'Setta pulsanti
                    Me.btnIndietro.Enabled = True
                    Me.btnAnnulla.Enabled = True
                    Me.btnAvanti.Enabled = True
                    Me.btnFine.Enabled = False
                Case 4
                    'Mette visibile il tab Quattro
                    Me.utcImportazioneVersionePrecedente.Tabs(3).Visible = True
                    'Setta pulsanti
                    Me.btnIndietro.Enabled = True
                    Me.btnAnnulla.Enabled = True
                    Me.btnAvanti.Enabled = True
                    Me.btnFine.Enabled = False
                Case 5
                    'Mette visibile il tab Cinque
                    Me.utcImportazioneVersionePrecedente.Tabs(4).Visible = True
                    'Setta pulsanti
                    Me.btnIndietro.Enabled = True
                    ' Avanti is disabled on the last step; the import is started with
                    ' btnAvviaOperazione instead, which is re-enabled every time step five is
                    ' entered.
                    Me.btnAnnulla.Enabled = True
                    Me.btnAvanti.Enabled = False
                    Me.btnAvviaOperazione.Enabled = True
                    Me.btnAnnullaOperazione.Enabled = False
                    ' The values are copied from the text boxes before the summary is built, and
                    ' the import reads them only from statoImportazione. Going back and editing a
                    ' path therefore has no effect until step five is entered again.
                    Me.btnFine.Enabled = False
                    'Assegnazione parametri per l'importazione
                    AssegnaParametriImportazione()
                    'Caricamento dati per il riepilogo
                    MostraInformazionidiRiepilogo()
            End Select
        Catch exErr As Exception

        End Try


    End Sub
    ''' <summary>
    ''' The section-one choice depends only on rdbSezioneUnoDaAnalsi. Whenever it is unchecked the
    ''' source is "fascicolo", and ImportazioneDocumento compares the source only with "analisi".
    ''' </summary>
    Private Sub AssegnaParametriImportazione()
        Try
            'Assegna i parametri dai textbox alla struttura
            statoImportazione.impFileAnalisi = txtFileAnalisi.Text
            statoImportazione.impFileFascicolo = txtFileFascicolo.Text
            statoImportazione.impFileDestinazione = txtFileSalvataggio.Text
            If Me.rdbSezioneUnoDaAnalsi.Checked Then
                statoImportazione.impSelezioneImportazioneSezioneUno = "analisi"
            Else
                statoImportazione.impSelezioneImportazioneSezioneUno = "fascicolo"
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The text is rebuilt from scratch on each call, so entering step five again never duplicates
    ''' lines. On failure the label is left empty.
    ''' </summary>
    Private Sub MostraInformazionidiRiepilogo()
        Try
            Me.lblRiepilogo.Text = ""
            Me.lblRiepilogo.Text = lblRiepilogo.Text + "File Analisi dei Rischi: " + Me.txtFileAnalisi.Text + Environment.NewLine + Environment.NewLine
            Me.lblRiepilogo.Text = lblRiepilogo.Text + "File Fascicolo Tecnico: " + Me.txtFileFascicolo.Text + Environment.NewLine + Environment.NewLine
            Me.lblRiepilogo.Text = lblRiepilogo.Text + "File da salvare: " + Me.txtFileSalvataggio.Text
        Catch exerr As Exception
            'Visualizza nessuna informazione
            Me.lblRiepilogo.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Reverse of AssegnaParametriImportazione: any value other than "analisi" checks the
    ''' technical-file option.
    ''' </summary>
    Private Sub SelezionaOpzioniImportazione()
        Try
            'Radio button sezione uno
            If statoImportazione.impSelezioneImportazioneSezioneUno = "analisi" Then
                'Selezionato analisi
                Me.rdbSezioneUnoDaAnalsi.Checked = True
                Me.rdbSezioneUnoDaFascicolo.Checked = False
            Else
                Me.rdbSezioneUnoDaAnalsi.Checked = False
                Me.rdbSezioneUnoDaFascicolo.Checked = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns the chosen .arx path, or an empty string when the dialog is cancelled or throws.
    ''' CheckFileExists stops the dialog from returning a file that does not exist, but
    ''' ControlloElementiImportazione checks again before the import.
    ''' </summary>
    Private Function SelezioneFileDaImportareAnalisi() As String
        Dim rvSelezioneFileDaImportareAnalisi As String = ""
        Try
            'Finestra selezione file
            Dim fd As OpenFileDialog = New OpenFileDialog()

            fd.Title = "File da Importare..."
            fd.FileName = ""
            fd.Filter = "Files arx (*.arx)|*.arx|Tutti i files (*.*)|*.*"
            fd.FilterIndex = 0
            fd.RestoreDirectory = True
            fd.CheckFileExists = True
            fd.CheckPathExists = True
            fd.ValidateNames = True

            If fd.ShowDialog() = DialogResult.OK Then
                rvSelezioneFileDaImportareAnalisi = fd.FileName
            End If
        Catch ex As Exception
            rvSelezioneFileDaImportareAnalisi = ""
        End Try
        Return rvSelezioneFileDaImportareAnalisi
    End Function
    ''' <summary>
    ''' Same as the analysis picker, but filtered on .ftx files.
    ''' </summary>
    Private Function SelezioneFileDaImportareFascicolo() As String
        Dim rvSelezioneFileDaImportareFascicolo As String = ""
        Try
            'Finestra selezione file
            Dim fd As OpenFileDialog = New OpenFileDialog()

            fd.Title = "File da Importare..."
            fd.FileName = ""
            fd.Filter = "Files ftx (*.ftx)|*.ftx|Tutti i files (*.*)|*.*"
            fd.FilterIndex = 0
            fd.RestoreDirectory = True
            fd.CheckFileExists = True
            fd.CheckPathExists = True
            fd.ValidateNames = True

            If fd.ShowDialog() = DialogResult.OK Then
                rvSelezioneFileDaImportareFascicolo = fd.FileName
            End If
        Catch ex As Exception
            rvSelezioneFileDaImportareFascicolo = ""
        End Try
        Return rvSelezioneFileDaImportareFascicolo
    End Function
    ''' <summary>
    ''' OverwritePrompt only asks the user. The import later replaces the file with File.Copy and
    ''' overwrite set to True, so an existing file at this path is lost once the import starts.
    ''' </summary>
    Private Function SelezioneFileSalvataggio() As String
        Dim rvSelezioneFileSalvataggio As String = ""
        Try
            'Finestra selezione file
            Dim sfd As SaveFileDialog = New SaveFileDialog()

            sfd.Title = "Salva file di stampa..."
            sfd.FileName = ""
            sfd.Filter = "Files vf5 (*.vf5)|*.vf5|Tutti i files (*.*)|*.*"
            sfd.FilterIndex = 0
            sfd.RestoreDirectory = True
            sfd.CheckFileExists = False
            sfd.CheckPathExists = True
            sfd.OverwritePrompt = True
            sfd.ValidateNames = True

            If sfd.ShowDialog() = DialogResult.OK Then
                rvSelezioneFileSalvataggio = sfd.FileName
            End If
        Catch ex As Exception
            rvSelezioneFileSalvataggio = ""
        End Try
        Return rvSelezioneFileSalvataggio
    End Function

    'Importazione versione precedente
    Private Sub AvviaProcessoImportazione()
        ' Order: lock the UI, validate the inputs, run the import, then handle its error or a
        ' cancellation. Every exit path calls one of the StatoUI methods, so
        ' impEsecuzioneImportazioneInCorso is cleared and the form can be closed again.
        Try
            'Setto l'interfaccia
            StatoUIAvviaImportazione()
            'Scrive l'inzio del processo di importazione
            ScriviLog("Processo di Importazione avviato...")
            'Controllo elementi importazione
            Dim errMessaggio As String
            ' An empty result means all checks passed. Messages are joined with leading newlines,
            ' so several problems can be logged at once.
            errMessaggio = ControlloElementiImportazione()
            'Se non sono presenti errori prosegue
            If errMessaggio <> "" Then
                ScriviLog(errMessaggio)
                'Setto l'interfaccia
                StatoUIFermaImportazione()
                Exit Sub
            End If

            'Processo di importazione
            Dim erroribtempesecuzione As String = ""

            ' ImportazioneDocumento returns an empty string both on success and when stages were
            ' skipped by cancellation, so the cancel flag has to be checked separately below.
            erroribtempesecuzione = ImportazioneDocumento()

            If erroribtempesecuzione <> "" Then
                ' On error the destination copy is deleted, so the half-filled save file is not
                ' left behind.
                ScriviLog(erroribtempesecuzione)
                'Cancella il file precedentemente creato per l'importazione
                If File.Exists(statoImportazione.impFileDestinazione) Then
                    File.Delete(statoImportazione.impFileDestinazione)
                End If

                'Setto l'interfaccia
                StatoUIFermaImportazione()
                Exit Sub
            End If

            'Controlla se l'importazione è stata annullata
            If statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata Then
                'Scrive l'interruzione del processo di importazione
                ScriviLog("Importazione Versione Precedente Interrotta. L'importazione è stata annullata dall'utente")
                'Cancella il file precedentemente creato per l'importazione
                If File.Exists(statoImportazione.impFileDestinazione) Then
                    ' A cancelled import also deletes the destination, because the stages after
                    ' the cancellation never wrote their rows.
                    File.Delete(statoImportazione.impFileDestinazione)
                End If

                'Setto l'interfaccia
                StatoUIFermaImportazione()
                Exit Sub
            End If

            'Scrive la fine del processo di importazione
            ScriviLog("Processo di Importazione terminato.")

            'Setto l'interfaccia
            StatoUIFineImportazione()

        Catch ex As Exception
            'Setto l'interfaccia
            StatoUIFermaImportazione()
            Exit Sub
        End Try
    End Sub
    Private Function ImportazioneDocumento() As String
        ' Holds the first error message. Every stage runs only while it is empty and the cancel
        ' flag is clear, so after the first failure all later stages are skipped and this message
        ' is returned.
        Dim rvImportazioneDocumento As String = ""
        'Modulo valutativo corrispondente e datalayer
        Dim MVOrigine As ClassMain.StrModuliValutativi
        Dim daModServer As ComponentModuloDataLayer = Nothing
        Dim daSalvataggio As ComponentSalvataggioDataLayer = Nothing
        'Contenuto dei file da importare
        Dim arFileAnalisi As String() = Nothing
        Dim arFileFascicolo As String() = Nothing
        Dim x As Integer
        Try
            'Settaggio Progress Bar
            Me.ProgressBarOperazione.Minimum = 0
            ' Fifteen stages each add 1 to the bar, so the value stays within this maximum;
            ' StatoUIAvviaImportazione has set it to 0 beforehand.
            Me.ProgressBarOperazione.Maximum = 16

            'Analisi versioni software per l'importazione versione precedente
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 1. The import needs an evaluation module with versione 2 in
                ' ClassMain.Moduli; without one, every later stage is skipped.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                ScriviLog("Analisi Elementi Importazione")

                'Controlla che la versione del motore di valutazione sia compatibile con la versione precedente richiesta
                If Me.VerificaDisponibilitaModuloValutativoCorrispondente(2) <> 1 Then
                    rvImportazioneDocumento = "Si è verificato un errore durante il processo, non è stato trovata la versione del motore di valutazione per l'importazione della versione precedente."
                End If
            End If

            'Creazione del file salvataggio
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 2. MVOrigine is assigned only here, and stage 3 uses it for the insert and
                ' the module connection, so stage 3 relies on this stage having succeeded.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                'Recupera il modulo di salvataggio corrispondente
                MVOrigine = GetModuloValutativoCorrispondente(2)
                'Recupera il file salvataggio vuoto
                Dim filesalvataggiovuoto As String = MVOrigine.percorsomodulosalvataggiovuoto
                'Copia il file salvataggio vuoto nella destinazione specificata
                File.Copy(filesalvataggiovuoto, statoImportazione.impFileDestinazione, True)
                'Controlla che sia stato creato il file di destinazione dell'importazione
                If File.Exists(statoImportazione.impFileDestinazione) = False Then
                    ' The existence check catches a copy that did not produce the file. A copy
                    ' that throws is handled by the outer Catch, which returns the generic message
                    ' instead.
                    rvImportazioneDocumento = "Si è verificato un errore durante il processo, non è stato possibile creare il file di destinazione per l'importazione"
                End If
            End If

            'Carica modulo valutativo e salvataggio corrispondente
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 3. Writes the module record into the new file, connects both data layers,
                ' fills the module datasets, reads the two import files and validates the analysis
                ' file.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                'Inserimento dati tabella datimodulo versione precedente
                ClassMain.ResetErrore()
                ' This method reports failure through ClassMain.AppErrore rather than a return
                ' value. ResetErrore beforehand ensures that only an error from this call causes
                ' the early Return.
                InserisciDatiModuloSalvataggioVersionePrecedente(statoImportazione.impFileDestinazione, MVOrigine)
                ' Returning here skips every later stage. Because the result is not empty, the
                ' caller still deletes the destination file.
                If ClassMain.AppErrore.numero <> 0 Then Return ClassMain.AppErrore.descrizione

                ScriviLog("Caricamento Dati Files")

                'Chiama i datalayer per il modulo
                daModServer = New ComponentModuloDataLayer
                ' Both data layers point at Jet databases: the module at the version-2 module
                ' file, the save layer at the newly copied destination. Each Fill call opens and
                ' closes the connection by itself.
                daSalvataggio = New ComponentSalvataggioDataLayer

                'Carica il modulo di origine corrispondente
                daModServer.cnnModulo.ConnectionString = ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + MVOrigine.percorsomodulovalutativo + ";Jet OLEDB:Database Password=;")

                'Carica il file salvataggio di destinazione
                daSalvataggio.cnnSalvataggio.ConnectionString = ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + statoImportazione.impFileDestinazione + ";Jet OLEDB:Database Password=;")

                'Compila i datasets con il modulo valutativo di origine corrispondente
                daModServer.daSezioni.Fill(daModServer.dsModulo.Sezioni)

                ' Among the filled tables, Commi feeds alValutazioneCommi, ElementiValutativi is
                ' searched by comma code and evId in the ElementiValutativi stage, and Variabili
                ' supplies the import schemas.
                daModServer.daCapitoliCompilativi.Fill(daModServer.dsModulo.CapitoliCompilativi)
                daModServer.daCapitoliValutativi.Fill(daModServer.dsModulo.CapitoliValutativi)

                daModServer.daRequisitiCompilativi.Fill(daModServer.dsModulo.RequisitiCompilativi)
                daModServer.daRequisitiValutativi.Fill(daModServer.dsModulo.RequisitiValutativi)

                daModServer.daParagrafi.Fill(daModServer.dsModulo.Paragrafi)
                daModServer.daElementiCompilativi.Fill(daModServer.dsModulo.ElementiCompilativi)

                daModServer.daCommi.Fill(daModServer.dsModulo.Commi)
                daModServer.daElementiValutativi.Fill(daModServer.dsModulo.ElementiValutativi)

                daModServer.daVariabili.Fill(daModServer.dsModulo.Variabili)

                'Carica contenuto del file dell'Analisi dei Rischi
                If statoImportazione.impFileAnalisi <> "" Then
                    ' A file is read only if its path is set and the file exists; otherwise its
                    ' array stays Nothing. Later stages use Nothing to mean "this file is not
                    ' imported".
                    If File.Exists(statoImportazione.impFileAnalisi) Then
                        arFileAnalisi = ClassMain.FileToArraySpeed(statoImportazione.impFileAnalisi)
                    End If
                End If

                'Carica contenuto del file dell'Fascicolo Tecnico
                If statoImportazione.impFileFascicolo <> "" Then
                    If File.Exists(statoImportazione.impFileFascicolo) Then
                        arFileFascicolo = ClassMain.FileToArraySpeed(statoImportazione.impFileFascicolo)
                    End If
                End If

                'Valida file Analisi dei rischi
                If statoImportazione.impFileAnalisi <> "" Then
                    ' A selected file that could not be read, or that fails
                    ' VerificaValiditaAnalisi, sets the error. The array is then cleared so that
                    ' no later code treats it as imported.
                    If Not arFileAnalisi Is Nothing Then
                        If VerificaValiditaAnalisi(arFileAnalisi) = False Then
                            rvImportazioneDocumento = "Si è verificato un errore durante il processo, il file selezionato per l'importazione dell'Analisi dei rischi non è valido"
                            arFileAnalisi = Nothing
                        End If
                    Else
                        rvImportazioneDocumento = "Si è verificato un errore durante il processo, il file selezionato per l'importazione dell'Analisi dei rischi non è valido"
                    End If
                End If
            End If

            'Valida file Fascicolo Tecnico
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 4. Validates the technical file in the same way as the analysis file. It
                ' runs only if the analysis checks passed, so at most one file error is reported.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()
                If statoImportazione.impFileFascicolo <> "" Then
                    If Not arFileFascicolo Is Nothing Then
                        If VerificaValiditaFascicolo(arFileFascicolo) = False Then
                            rvImportazioneDocumento = "Si è verificato un errore durante il processo, il file selezionato per l'importazione del Fascicolo Tecnico non è valido"
                            arFileFascicolo = Nothing
                        End If
                    Else
                        rvImportazioneDocumento = "Si è verificato un errore durante il processo, il file selezionato per l'importazione del Fascicolo Tecnico non è valido"
                    End If
                End If
            End If

            'Verifica provenienza Sezione Uno
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 5. The file chosen as the section-one source must have been loaded and
                ' validated. For example, choosing "fascicolo" while importing only an .arx file
                ' stops the import here.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                If statoImportazione.impSelezioneImportazioneSezioneUno = "analisi" Then
                    'Sezione uno dall'Analisi dei Rischi selezionato, verifica la presenza del file 
                    If arFileAnalisi Is Nothing Then
                        'Non è stato selezionato il file dell'Analisi dei Rischi
                        rvImportazioneDocumento = "Si è verificato un errore durante il processo, il file selezionato per l'importazione della Sezione Uno non è valido"
                    End If
                Else
                    'Sezione uno dal Fascicolo Tecnico selezionato, verifica la presenza del file
                    If arFileFascicolo Is Nothing Then
                        'Non è stato selezionato il file dell'Fascicolo Tecnico
                        rvImportazioneDocumento = "Si è verificato un errore durante il processo, il file selezionato per l'importazione della Sezione Uno non è valido"
                    End If
                End If

            End If

            'Correzione file importazione
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 6. Rejoins broken lines in both files, loads the eight schemas, and
                ' decrypts the module datasets when the registry test requires it. Both
                ' evRisultatoSi and evRisultatoNo comparisons later depend on this step.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                'Correzione file Analisi dei Rischi
                If Not arFileAnalisi Is Nothing Then
                    ' Lines that do not start with a known prefix are appended to the previous
                    ' valid line with the "#chr(1310)#" marker. ConvertiCrLfTab later turns that
                    ' marker back into a line break.
                    arFileAnalisi = CorrezioneFileimportazioneAnalisi(arFileAnalisi)
                End If

                'Correzione file Fascicolo Tecnico
                If Not arFileFascicolo Is Nothing Then
                    arFileFascicolo = CorrezioneFileimportazioneFascicolo(arFileFascicolo)
                End If

                'Caricamento schema per l'importazione corrispondente
                rvImportazioneDocumento = CaricamentoSchemiVersionePrecedente(daModServer.dsModulo.Variabili)

                'Decripta modulo valutativo corrispondente se crittografato
                If ClassMain.GetHKLMKey(ClassMain.DdSec(2008)) <> "1" Then
                    ' Decryption works on the filled dsModulo tables, so it must run after the
                    ' Fill calls and before the ElementiValutativi stage reads them.
                    ClassMain.DecryptaModuloValutativo(daModServer)
                End If

            End If

            'Riempimento file salvataggio
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 7. Copies section-one values into ElementiCompilativi. Stage 5 guarantees
                ' that the chosen source array is not Nothing here.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                'Seleziona il file per la sezione uno (analisi o fascicolo)
                Dim sezioneunoimportazione As String() = Nothing
                If statoImportazione.impSelezioneImportazioneSezioneUno = "analisi" Then
                    sezioneunoimportazione = arFileAnalisi
                Else
                    sezioneunoimportazione = arFileFascicolo
                End If



                'Caricamento dati nello schema corrispondente e salvataggio dati
                For x = 0 To alFTARElementiCompilativi.Count - 1
                    Dim MSchema As StrVPFTARElementiCompilativi = alFTARElementiCompilativi(x)
                    'Scorrimento e cerca dati corrispondenti nel file
                    Dim q As Integer
                    ' Every non-empty line must have at least two tab-separated columns, and a
                    ' matching line must have three. Otherwise the indexing throws and the outer
                    ' Catch ends the import with the generic message.
                    For q = 0 To sezioneunoimportazione.Length - 1
                        'Cerca la riga da decodificare
                        If sezioneunoimportazione(q) <> "" Then
                            'Analisi righe di importazione
                            If MSchema.pagina = sezioneunoimportazione(q).Split(CChar(vbTab))(0) And MSchema.campo = sezioneunoimportazione(q).Split(CChar(vbTab))(1) Then
                                'Trovata la riga
                                If sezioneunoimportazione(q).Split(CChar(vbTab))(2) = "" Then
                                    'Non salva nessun dato
                                    Exit For
                                Else
                                    ' Example: the schema entry ("p1", "c1", "K") and the line
                                    ' "p1<TAB>c1<TAB>a#chr(1310)#b" produce ecCodice "K" and
                                    ' ecValore "a", CR LF, "b".
                                    Dim DRNew As XSalvataggio.ElementiCompilativiRow = daSalvataggio.dsSalvataggio.ElementiCompilativi.NewElementiCompilativiRow
                                    DRNew.ecCodice = MSchema.codice
                                    DRNew.ecValore = Me.ConvertiCrLfTab(sezioneunoimportazione(q).Split(CChar(vbTab))(2))
                                    daSalvataggio.dsSalvataggio.ElementiCompilativi.AddElementiCompilativiRow(DRNew)
                                    ' Each row is written at once with Update, and AcceptChanges
                                    ' marks it as saved, so the next Update sends only the next
                                    ' new row.
                                    daSalvataggio.daElementiCompilativi.Update(daSalvataggio.dsSalvataggio.ElementiCompilativi)
                                    daSalvataggio.dsSalvataggio.ElementiCompilativi.AcceptChanges()
                                    'Exit For Per passare al dato successivo
                                    Exit For
                                End If
                            End If
                        End If
                    Next q
                Next x

            End If

            'Importa i dati commenti / risposte Fascicolo Tecnico
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 8. Runs only when the technical file was imported. For each comma in the
                ' schema it gathers four fields from the matching page and writes FtValutazione
                ' and FtRiepilogo rows.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                If Not arFileFascicolo Is Nothing Then

                    ScriviLog("Importazione dati Fascicolo Tecnico")

                    'Importa i commenti / Risposte
                    For x = 0 To alFTCommiValutazione.Count - 1
                        Dim mFTCommiValutazione As StrVPFTCommiValutazione = alFTCommiValutazione(x)

                        Dim conformi As String = ""
                        Dim sicurezza As String = ""
                        Dim commento As String = ""
                        Dim appl As String = ""

                        Dim q As Integer
                        ' The scan does not stop early: every line of the page is read, so a field
                        ' that appears twice keeps the value of its last occurrence.
                        For q = 0 To arFileFascicolo.Length - 1
                            If arFileFascicolo(q) <> "" Then

                                'Se la pagina corrisponde
                                If mFTCommiValutazione.pagina = arFileFascicolo(q).Split(CChar(vbTab))(0) Then

                                    'Risposta conforme
                                    If "conforme" = arFileFascicolo(q).Split(CChar(vbTab))(1) Then
                                        conformi = arFileFascicolo(q).Split(CChar(vbTab))(2)
                                    End If

                                    'Risposta sicurezza
                                    If "sicurezza" = arFileFascicolo(q).Split(CChar(vbTab))(1) Then
                                        sicurezza = arFileFascicolo(q).Split(CChar(vbTab))(2)
                                    End If

                                    'Commenti al Comma
                                    If "commento" = arFileFascicolo(q).Split(CChar(vbTab))(1) Then
                                        commento = arFileFascicolo(q).Split(CChar(vbTab))(2)
                                    End If

                                    'Risultato applicabilità
                                    If "app" = arFileFascicolo(q).Split(CChar(vbTab))(1) Then
                                        appl = arFileFascicolo(q).Split(CChar(vbTab))(2)
                                    End If

                                End If

                            End If
                        Next q

                        'Salva il record valutazione
                        If conformi <> "" Or sicurezza <> "" Or commento <> "" Then
                            ' A valutazione row is written only when at least one of the three
                            ' texts is non-empty. Its ftvOrdine is the single increment
                            ' ClassMain.AppPreferenze.incrOrdine, because each comma gets at most
                            ' one row.
                            Dim DRNew As XSalvataggio.FtValutazioneRow = daSalvataggio.dsSalvataggio.FtValutazione.NewFtValutazioneRow
                            DRNew.ftvCO = Me.ConvertiCrLfTab(commento)
                            DRNew.ftvEC = Me.ConvertiCrLfTab(conformi)
                            DRNew.ftvMA = Me.ConvertiCrLfTab(sicurezza)
                            DRNew.ftvOrdine = ClassMain.AppPreferenze.incrOrdine
                            DRNew.comCodice = mFTCommiValutazione.codice
                            daSalvataggio.dsSalvataggio.FtValutazione.AddFtValutazioneRow(DRNew)
                            daSalvataggio.daFtValutazione.Update(daSalvataggio.dsSalvataggio.FtValutazione)
                            daSalvataggio.dsSalvataggio.FtValutazione.AcceptChanges()
                        End If

                        'Salva il record applicabilità
                        If appl <> "" Then
                            ' ftrRisultato becomes 1 for "Non applicabile" and 4 for
                            ' "Applicabile". Any other non-empty text still writes a row, with
                            ' result 0.
                            Dim DRNew As XSalvataggio.FtRiepilogoRow = daSalvataggio.dsSalvataggio.FtRiepilogo.NewFtRiepilogoRow
                            DRNew.ftrRisultato = 0
                            If appl = "Non applicabile" Then
                                DRNew.ftrRisultato = 1
                            End If
                            If appl = "Applicabile" Then
                                DRNew.ftrRisultato = 4
                            End If
                            DRNew.ftrStato = 0
                            DRNew.comCodice = mFTCommiValutazione.codice
                            daSalvataggio.dsSalvataggio.FtRiepilogo.AddFtRiepilogoRow(DRNew)
                            daSalvataggio.daFtRiepilogo.Update(daSalvataggio.dsSalvataggio.FtRiepilogo)
                            daSalvataggio.dsSalvataggio.FtRiepilogo.AcceptChanges()

                        End If

                    Next x
                End If

            End If

            'Importa i dati per gli allegati Fascicolo Tecnico
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 9. Writes attachments from the technical file, one row for every number
                ' from 1 to numero of each schema entry.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                If Not arFileFascicolo Is Nothing Then
                    For x = 0 To alFTAllegati.Count - 1
                        Dim mFTAllegati As StrVPFTAllegati = alFTAllegati(x)

                        'Scorre gli elementi a numero
                        Dim a As Integer
                        ' A row is saved for every number even when none of the four fields was
                        ' found, so the save file always holds numero attachment rows per entry.
                        For a = 0 To mFTAllegati.numero - 1

                            Dim denominazione As String = ""
                            Dim identificativo As String = ""
                            Dim collocazione As String = ""
                            Dim contenuto As String = ""

                            Dim q As Integer
                            For q = 0 To arFileFascicolo.Length - 1
                                ' The page key is built by plain concatenation. For pagina "p", a
                                ' = 0 gives "p-01" and a = 9 gives "p-010".
                                If arFileFascicolo(q) <> "" Then

                                    'Se la pagina corrisponde
                                    If mFTAllegati.pagina & "-0" & (a + 1).ToString = arFileFascicolo(q).Split(CChar(vbTab))(0) Then

                                        'Allegato identificativo
                                        If "allide" = arFileFascicolo(q).Split(CChar(vbTab))(1) Then
                                            identificativo = arFileFascicolo(q).Split(CChar(vbTab))(2)
                                        End If

                                        'Allegato collocazione
                                        If "allcol" = arFileFascicolo(q).Split(CChar(vbTab))(1) Then
                                            collocazione = arFileFascicolo(q).Split(CChar(vbTab))(2)
                                        End If

                                        'Allegato denominazione
                                        If "allden" = arFileFascicolo(q).Split(CChar(vbTab))(1) Then
                                            denominazione = arFileFascicolo(q).Split(CChar(vbTab))(2)
                                        End If

                                        'Allegato contenuto
                                        If "allcon" = arFileFascicolo(q).Split(CChar(vbTab))(1) Then
                                            contenuto = arFileFascicolo(q).Split(CChar(vbTab))(2)
                                        End If

                                    End If

                                End If
                            Next q


                            'Salva il record allegato
                            Dim DRNew As XSalvataggio.FtAllegatiRow = daSalvataggio.dsSalvataggio.FtAllegati.NewFtAllegatiRow
                            DRNew.comCodice = mFTAllegati.codice
                            DRNew.ftaCollocazione = Me.ConvertiCrLfTab(collocazione)
                            DRNew.ftaContenuto = Me.ConvertiCrLfTab(contenuto)
                            DRNew.ftaDenominazione = Me.ConvertiCrLfTab(denominazione)
                            DRNew.ftaIdentificativo = Me.ConvertiCrLfTab(identificativo)
                            ' ftaNumero is the 1-based position as text. ftaOrdine scales
                            ' incrOrdine by that position: with an increment of 10, the
                            ' attachments get 10, 20 and 30.
                            DRNew.ftaNumero = (a + 1).ToString
                            DRNew.ftaOrdine = (a + 1) * ClassMain.AppPreferenze.incrOrdine
                            daSalvataggio.dsSalvataggio.FtAllegati.AddFtAllegatiRow(DRNew)
                            daSalvataggio.daFtAllegati.Update(daSalvataggio.dsSalvataggio.FtAllegati)
                            daSalvataggio.dsSalvataggio.FtAllegati.AcceptChanges()
                        Next a
                    Next x
                End If
            End If

            'Preparazione dati Analisi dei Rischi
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 10. Builds one StrValComma in alValutazioneCommi for every module comma of
                ' type "V", all starting with stato 0, so a comma that no later stage touches is
                ' not saved.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                If Not arFileAnalisi Is Nothing Then

                    ScriviLog("Importazione dati Analisi dei Rischi")

                    'Prepara struttura Stato Commi
                    alValutazioneCommi = New ArrayList()
                    For x = 0 To daModServer.dsModulo.Commi.Count - 1
                        If daModServer.dsModulo.Commi(x).comTipo = "V" Then
                            Dim stValCom As StrValComma
                            stValCom.codice = daModServer.dsModulo.Commi(x).comCodice
                            stValCom.NonApplicabileManuale = False
                            stValCom.risultato = 0
                            stValCom.stato = 0
                            stValCom.VAtestoCO = ""
                            stValCom.VAtestoNA = ""
                            stValCom.VAtestoNC = ""
                            stValCom.VUtestoCO = ""
                            stValCom.VUtestoNA = ""
                            stValCom.VUtestoNC = ""
                            alValutazioneCommi.Add(stValCom)
                        End If
                    Next x
                End If

            End If

            'Valutazione Commi Commenti / Risposte
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 11. For each CommentiCommi entry and each comma p from 1 to numeroComma,
                ' reads the conf, nconf and napp texts of page pagina into the comma's VA fields.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                If Not arFileAnalisi Is Nothing Then

                    For x = 0 To alARCommentiCommi.Count - 1

                        Dim mARCommentiCommi As StrVPARCommentiCommi = alARCommentiCommi(x)

                        'Scorre la valutazione all'interno del comma
                        Dim p As Integer
                        For p = 1 To mARCommentiCommi.numeroComma

                            Dim cick As String = mARCommentiCommi.pagina
                            ' The keys carry the padded comma number: p = 3 gives "conf-030", and
                            ' p = 12 gives "conf-120".
                            Dim conf As String = "conf-" & componinumeroComma(p)
                            Dim nconf As String = "nconf-" & componinumeroComma(p)
                            Dim napp As String = "napp-" & componinumeroComma(p)

                            Dim confVAtest As String = ""
                            Dim nconfVAtest As String = ""
                            Dim nappVAtest As String = ""
                            ' The comma code must match a code built in stage 10; texts for a code
                            ' that is not a "V" comma are dropped.
                            Dim codcom As String = mARCommentiCommi.codice & "_" & p.ToString

                            'Cerca il record
                            Dim trovato As Integer = 0
                            Dim q As Integer
                            ' trovato adds 1, 10 and 100 for the three keys. It reaches 111 once
                            ' conf, nconf and napp have each been seen, and the scan then stops.
                            ' Until then, repeated keys overwrite earlier values.
                            For q = 0 To arFileAnalisi.Length - 1
                                If arFileAnalisi(q) <> "" Then

                                    'Se la pagina corrisponde
                                    If mARCommentiCommi.pagina = arFileAnalisi(q).Split(CChar(vbTab))(0) Then

                                        'Risposta conformi
                                        If conf = arFileAnalisi(q).Split(CChar(vbTab))(1) Then
                                            confVAtest = arFileAnalisi(q).Split(CChar(vbTab))(2)
                                            trovato += 1
                                        End If

                                        'Risposta non conforme
                                        If nconf = arFileAnalisi(q).Split(CChar(vbTab))(1) Then
                                            nconfVAtest = arFileAnalisi(q).Split(CChar(vbTab))(2)
                                            trovato += 10
                                        End If

                                        'Risposta non applicabile
                                        If napp = arFileAnalisi(q).Split(CChar(vbTab))(1) Then
                                            nappVAtest = arFileAnalisi(q).Split(CChar(vbTab))(2)
                                            trovato += 100
                                        End If

                                    End If

                                End If
                                If trovato >= 111 Then
                                    Exit For
                                End If
                            Next q

                            'Aggiorna la struttura
                            If confVAtest <> "" Or nconfVAtest <> "" Or nappVAtest <> "" Then
                                Dim q2 As Integer
                                For q2 = 0 To alValutazioneCommi.Count - 1
                                    ' ArrayList holds the structures boxed, so this variable is a
                                    ' copy. The changes take effect only because the copy is
                                    ' written back into the list below.
                                    Dim stValCom As StrValComma = alValutazioneCommi(q2)
                                    If codcom = stValCom.codice Then
                                        stValCom.VAtestoCO = confVAtest
                                        stValCom.VAtestoNA = nappVAtest
                                        stValCom.VAtestoNC = nconfVAtest
                                        alValutazioneCommi(q2) = stValCom
                                        Exit For
                                    End If
                                Next q2
                            End If

                        Next p

                    Next x
                End If

            End If

            'Note Variabili
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 12. Same search as the CommentiCommi stage but with the fixed keys
                ' "conforme", "nonconforme" and "nonapplicabile", and the results go to the VU
                ' texts. There is one comma per entry, named by numerocomma.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                If Not arFileAnalisi Is Nothing Then

                    For x = 0 To alARNoteBranotix.Count - 1

                        Dim mARNoteBranotix As StrVPARNoteBranotix = alARNoteBranotix(x)

                        Dim cick As String = mARNoteBranotix.pagina
                        Dim conf As String = "conforme"
                        Dim nconf As String = "nonconforme"
                        Dim napp As String = "nonapplicabile"

                        Dim Vutest As String = ""
                        Dim Vutestnonconforme As String = ""
                        Dim Vutestnonapplicabile As String = ""
                        ' For example, codice "C" with numerocomma 2 updates the comma "C_2" built
                        ' in stage 10.
                        Dim codcom As String = mARNoteBranotix.codice & "_" & mARNoteBranotix.numerocomma.ToString

                        'Cerca il record
                        Dim trovato As Integer = 0
                        Dim q As Integer
                        For q = 0 To arFileAnalisi.Length - 1
                            If arFileAnalisi(q) <> "" Then

                                'Se la pagina corrisponde
                                If mARNoteBranotix.pagina = arFileAnalisi(q).Split(CChar(vbTab))(0) Then

                                    'Risposta conformi
                                    If conf = arFileAnalisi(q).Split(CChar(vbTab))(1) Then
                                        Vutest = arFileAnalisi(q).Split(CChar(vbTab))(2)
                                        trovato += 1
                                    End If

                                    'Risposta non conforme
                                    If nconf = arFileAnalisi(q).Split(CChar(vbTab))(1) Then
                                        Vutestnonconforme = arFileAnalisi(q).Split(CChar(vbTab))(2)
                                        trovato += 10
                                    End If

                                    'Risposta non applicabile
                                    If napp = arFileAnalisi(q).Split(CChar(vbTab))(1) Then
                                        Vutestnonapplicabile = arFileAnalisi(q).Split(CChar(vbTab))(2)
                                        trovato += 100
                                    End If

                                End If

                            End If
                            ' Same 1 + 10 + 100 counting as the CommentiCommi stage: the scan ends
                            ' once all three fixed keys have been seen.
                            If trovato >= 111 Then
                                Exit For
                            End If
                        Next q

                        'Aggiorna la struttura
                        If Vutest <> "" Or Vutestnonconforme <> "" Or Vutestnonapplicabile <> "" Then
                            Dim q2 As Integer
                            For q2 = 0 To alValutazioneCommi.Count - 1
                                Dim stValCom As StrValComma = alValutazioneCommi(q2)
                                If codcom = stValCom.codice Then
                                    stValCom.VUtestoCO = Vutest
                                    stValCom.VUtestoNA = Vutestnonapplicabile
                                    stValCom.VUtestoNC = Vutestnonconforme
                                    alValutazioneCommi(q2) = stValCom
                                    Exit For
                                End If
                            Next q2
                        End If

                    Next x
                End If

            End If

            'Risposte variabili
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 13. For each ElementiValutativi entry, reads one answer line. It sets the
                ' comma's state and outcome, and collects per-element si/no answers in alEVDB.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                If Not arFileAnalisi Is Nothing Then

                    'Preparo le strutture dei dati
                    alEVDB = New ArrayList()

                    'Scorre gli schemi commenti
                    For x = 0 To alARElementiValutativi.Count - 1
                        ' alEVDB is created fresh at the start of this stage, so elements found
                        ' here are all that the save stage writes to ArVAElementi.
                        Dim mARElementiValutativi As StrVPARElementiValutativi = alARElementiValutativi(x)

                        'Inizializza varibili
                        Dim cick As String = mARElementiValutativi.pagina
                        Dim campo As String = mARElementiValutativi.campo
                        Dim codcom As String = mARElementiValutativi.codice
                        Dim ev As Integer = mARElementiValutativi.ev

                        Dim valutazioneNA As Boolean = False
                        Dim valutazionenonapplicabileProseguita As Boolean = False
                        Dim valore As String = ""

                        'Cerca il record
                        Dim trovato As Integer = 0

                        Dim q As Integer
                        ' Unlike the text stages, this scan stops at the first line whose page and
                        ' field match.
                        For q = 0 To arFileAnalisi.Length - 1
                            If arFileAnalisi(q) <> "" Then
                                If mARElementiValutativi.pagina = arFileAnalisi(q).Split(CChar(vbTab))(0) Then
                                    If mARElementiValutativi.campo = arFileAnalisi(q).Split(CChar(vbTab))(1) Then
                                        trovato += 1
                                        Dim ris As String = arFileAnalisi(q).Split(CChar(vbTab))(2)
                                        Dim ris1 As String
                                        ' The value is a list of answer codes separated by the
                                        ' "#chr(1310)#" marker, which is turned into tabs so that
                                        ' it can be split.
                                        ris1 = ris.Replace("#chr(1310)#", vbTab)
                                        Dim risarray As String()
                                        risarray = ris1.Split(CChar(vbTab))
                                        ' Split always returns at least one element, so any
                                        ' matching line, even with an empty value, marks the comma
                                        ' as processed (stato 1 below).
                                        If risarray.Length <> 0 Then
                                            valutazionenonapplicabileProseguita = True
                                            ' A list whose first code is "003" makes the whole
                                            ' comma manually non-applicable, and its per-element
                                            ' answers are not recorded.
                                            If risarray(0) = "003" Then
                                                valutazioneNA = True
                                            Else

                                                'Variabili di appoggio
                                                Dim app As Boolean = False
                                                Dim nconf As Boolean = False
                                                Dim conf As Boolean = False
                                                'Verifica se ho ereditato almeno una non applicabilita' da almeno un elemento
                                                Dim w As Integer
                                                ' The comma outcome uses precedence: any "010" gives
                                                ' nconf, otherwise any "100" gives conf, otherwise
                                                ' any "001" gives napp. For example {"100", "010"}
                                                ' gives nconf and {"000"} gives no outcome.
                                                For w = 0 To risarray.Length - 1
                                                    If risarray(w) = "001" Then app = True
                                                    If risarray(w) = "010" Then nconf = True
                                                    If risarray(w) = "100" Then conf = True
                                                Next w
                                                If nconf Then
                                                    valore = "nconf"
                                                ElseIf conf Then
                                                    valore = "conf"
                                                ElseIf app Then
                                                    valore = "napp"
                                                End If
                                                'Scorre gli elemenati valutativi
                                                Dim a As Integer
                                                ' The answer at position a belongs to element evId
                                                ' ev + a of the same comma. For example, with ev 5
                                                ' the third answer looks up evId 7; an element
                                                ' missing from the module is skipped.
                                                For a = 0 To risarray.Length - 1
                                                    'Ricava il record dell'elemento valutativo in base al codice comma + ev
                                                    Dim rElVal As XModulo.ElementiValutativiRow = daModServer.dsModulo.ElementiValutativi.FindBycomCodiceevId(codcom, a + ev)
                                                    If Not rElVal Is Nothing Then
                                                        'Inizializzazione variabili
                                                        Dim StrRisElVal As StrEVDB
                                                        StrRisElVal.ris = ""
                                                        ' Codes map to 3, 2, 1 and 0; any other code keeps
                                                        ' -1. The value is then compared with the element's
                                                        ' evRisultatoSi and evRisultatoNo to decide between
                                                        ' "si" and "no".
                                                        Dim val As Integer = -1
                                                        If risarray(a) = "001" Then val = 3 '3 per la non applicabilità
                                                        If risarray(a) = "010" Then val = 2 '2 per la risposta non conforme
                                                        If risarray(a) = "100" Then val = 1 '1 per la risposta conforme
                                                        If risarray(a) = "000" Then val = 0 '0 per nessuna risposta

                                                        'Setta il risultato
                                                        If ClassMain.GetHKLMKey(ClassMain.DdSec(2008)) <> "1" Then 'Non crittografato

                                                            ' The same registry test guards
                                                            ' DecryptaModuloValutativo above, which has already
                                                            ' decoded evRisultatoSi and evRisultatoNo, so they
                                                            ' are compared as they are. "si" is tested first,
                                                            ' so it wins when both columns equal val.
                                                            If rElVal.evRisultatoSi = val Then
                                                                StrRisElVal.ris = "si"
                                                            ElseIf rElVal.evRisultatoNo = val Then
                                                                StrRisElVal.ris = "no"
                                                            End If

                                                        Else

                                                            If rElVal.evRisultatoSi = val Then
                                                                StrRisElVal.ris = "si"
                                                            ElseIf rElVal.evRisultatoNo = val Then
                                                                StrRisElVal.ris = "no"
                                                            End If
                                                        End If

                                                        ' Only elements whose code matched one of the two
                                                        ' result columns are recorded, so every alEVDB entry
                                                        ' has ris "si" or "no".
                                                        If StrRisElVal.ris <> "" Then
                                                            StrRisElVal.codice = codcom
                                                            StrRisElVal.ev = a + ev
                                                            alEVDB.Add(StrRisElVal)
                                                        End If
                                                    End If
                                                Next a
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                            ' trovato is 1 after the first matching line, so this is the early
                            ' exit for this stage.
                            If trovato >= 1 Then
                                Exit For
                            End If
                        Next q

                        'Aggiorna la struttura
                        If valutazionenonapplicabileProseguita Then
                            ' The comma is updated only if an answer line was found. An answer
                            ' list with no outcome, such as all "000", still sets stato 1 but
                            ' leaves risultato at 0.
                            Dim q2 As Integer
                            For q2 = 0 To alValutazioneCommi.Count - 1
                                Dim stValCom As StrValComma = alValutazioneCommi(q2)
                                If codcom = stValCom.codice Then
                                    If valutazioneNA Then
                                        stValCom.NonApplicabileManuale = True
                                        stValCom.stato = 1
                                    Else
                                        stValCom.stato = 1
                                        ' The outcomes become risultato 3 for nconf, 2 for conf
                                        ' and 1 for napp, and this value is what the save stage
                                        ' writes to araRisultato.
                                        Select Case valore

                                            Case "nconf"
                                                stValCom.risultato = 3
                                            Case "conf"
                                                stValCom.risultato = 2
                                            Case "napp"
                                                stValCom.risultato = 1
                                        End Select
                                    End If
                                    alValutazioneCommi(q2) = stValCom
                                    Exit For
                                End If
                            Next q2
                        End If
                    Next x
                End If

            End If

            'Preparo dati per le risposte multiple
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 14. Collects multiple answers from the lines whose page starts with "rs1"
                ' and whose field starts with "m" with "l" as its third character. Each one is
                ' decoded through the two schema lookups into alRMDB.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                If Not arFileAnalisi Is Nothing Then

                    alRMDB = New ArrayList()
                    Dim q0 As Integer
                    For q0 = 0 To arFileAnalisi.Length - 1
                        ' Any such line whose field is shorter than three characters makes
                        ' Substring throw, which ends the import through the outer Catch.
                        If arFileAnalisi(q0) <> "" Then

                            'Se il nome dell'elemento corrisponde al codice dell'elemento multiplo allora esamina le righe della multipla e indentifca la correlazione degli elementi multipli
                            If arFileAnalisi(q0).Split(CChar(vbTab))(0).StartsWith("rs1") And arFileAnalisi(q0).Split(CChar(vbTab))(1).StartsWith("m") Then

                                'Esamina i record di un elemento multiplo
                                If arFileAnalisi(q0).Split(CChar(vbTab))(1).Substring(2, 1) = "l" Then
                                    'Carica il codice, il numero di elementi multipli e le risposte
                                    Dim codiceblocco As String = arFileAnalisi(q0).Split(CChar(vbTab))(0)
                                    ' codiceblocco holds column 0 and pagina holds column 1. They
                                    ' are passed to DecodificaElmentoMultiplo as its pagina and
                                    ' campo.
                                    Dim pagina As String = arFileAnalisi(q0).Split(CChar(vbTab))(1)
                                    Dim numeroblocchi As String = arFileAnalisi(q0).Split(CChar(vbTab))(2)
                                    Dim risposte As String = numeroblocchi.Replace("#chr(1310)#", vbTab)

                                    ' Only the first marker-separated segment is used. It is
                                    ' trimmed and split on spaces, and each token is the answer
                                    ' set of sequence seqx1 + 1.
                                    Dim rispostearray As String() = risposte.Split(CChar(vbTab))
                                    Dim rispostastringa As String = rispostearray(0).Trim
                                    Dim risposteelenco As String() = rispostastringa.Split(CChar(" "))
                                    Dim seqx1 As Integer
                                    For seqx1 = 0 To risposteelenco.Length - 1

                                        Dim sElementoMultiplo As New StrVPARElementiMultipli
                                        ' Tokens are numbered from 1 to match the schema's seq
                                        ' column. For example, the value "2,3 1" gives sequence 1
                                        ' the answers 2 and 3 and sequence 2 the answer 1.
                                        sElementoMultiplo = DecodificaElmentoMultiplo(codiceblocco, pagina, seqx1 + 1)

                                        'Elenco risposte semplice
                                        If sElementoMultiplo.em <> 0 Then
                                            Dim rispostamultipla As String = risposteelenco(seqx1)
                                            Dim sr() As String = rispostamultipla.Split(CChar(","))
                                            ' An empty token, as left by two adjacent spaces,
                                            ' produces no answers for that sequence.
                                            If rispostamultipla <> "" Then
                                                Dim seqx2 As Integer
                                                For seqx2 = 0 To sr.Length - 1
                                                    ' Each comma-separated token is an old answer
                                                    ' number. DecodificaRispostaMultipla converts it
                                                    ' with CInt, so a non-numeric token ends the import
                                                    ' with the generic error.
                                                    Dim sRispostaMultipla As StrVPARRisposteMultiple = Me.DecodificaRispostaMultipla(sElementoMultiplo.codice, sElementoMultiplo.ev, sElementoMultiplo.em, sr(seqx2))
                                                    ' rm 0 means no schema entry matched, and the answer
                                                    ' is dropped.
                                                    If sRispostaMultipla.rm <> 0 Then
                                                        Dim strsrmdb As StrRMDB

                                                        strsrmdb.codice = sRispostaMultipla.codice
                                                        strsrmdb.ev = sRispostaMultipla.ev
                                                        strsrmdb.em = sRispostaMultipla.em
                                                        strsrmdb.rm = sRispostaMultipla.rm
                                                        'Default illuminato (1)
                                                        strsrmdb.stato = 1
                                                        alRMDB.Add(strsrmdb)
                                                    End If
                                                Next seqx2
                                            End If

                                        End If
                                    Next seqx1
                                End If
                            End If
                        End If
                    Next q0
                End If
            End If

            'Salvataggio Valutazione Commi
            If rvImportazioneDocumento = "" And statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False Then
                ' Stage 15. Writes the collected risk analysis data: comma states, then element
                ' answers, then multiple answers. alValutazioneCommi, alEVDB and alRMDB were all
                ' created by earlier stages under the same arFileAnalisi condition.
                Me.ProgressBarOperazione.Value += 1
                Application.DoEvents()

                If Not arFileAnalisi Is Nothing Then

                    For x = 0 To alValutazioneCommi.Count - 1

                        ' Only commas with stato 1, set in the ElementiValutativi stage, are
                        ' saved. VA and VU texts of other commas are dropped.
                        Dim stValCom As StrValComma = alValutazioneCommi(x)

                        'Salvataggio stato
                        If stValCom.stato = 1 Then

                            'Coomma marcato non applicabile
                            If stValCom.NonApplicabileManuale Then
                                ' A manually non-applicable comma gets only an ArRiepilogo row,
                                ' and its collected texts are not saved.
                                Dim arRiepilogoNew As XSalvataggio.ArRiepilogoRow = daSalvataggio.dsSalvataggio.ArRiepilogo.NewArRiepilogoRow
                                arRiepilogoNew.comCodice = stValCom.codice
                                arRiepilogoNew.arrStato = 0
                                arRiepilogoNew.arrRisultato = IntRevisioneAnalisi.ActRisultato_NonApplicabile
                                arRiepilogoNew.arrEsclusioneVA = 0
                                arRiepilogoNew.arrForzatura = 0
                                daSalvataggio.dsSalvataggio.ArRiepilogo.AddArRiepilogoRow(arRiepilogoNew)
                                daSalvataggio.daArRiepilogo.Update(daSalvataggio.dsSalvataggio.ArRiepilogo)
                                daSalvataggio.dsSalvataggio.ArRiepilogo.AcceptChanges()
                            Else
                                'Valutazione assistita
                                Dim arValutazioneAssistitaNew As XSalvataggio.ArValutazioneAssistitaRow = daSalvataggio.dsSalvataggio.ArValutazioneAssistita.NewArValutazioneAssistitaRow
                                ' The assisted evaluation row is always written for a processed
                                ' comma, even with empty texts. araRisultato carries the 3, 2, 1
                                ' or 0 outcome.
                                arValutazioneAssistitaNew.comCodice = stValCom.codice
                                arValutazioneAssistitaNew.araStato = 1
                                arValutazioneAssistitaNew.araRisultato = stValCom.risultato
                                arValutazioneAssistitaNew.araCO = Me.ConvertiCrLfTab(stValCom.VAtestoCO)
                                arValutazioneAssistitaNew.araNC = Me.ConvertiCrLfTab(stValCom.VAtestoNC)
                                arValutazioneAssistitaNew.araNA = Me.ConvertiCrLfTab(stValCom.VAtestoNA)
                                daSalvataggio.dsSalvataggio.ArValutazioneAssistita.AddArValutazioneAssistitaRow(arValutazioneAssistitaNew)
                                daSalvataggio.daArValutazioneAssistita.Update(daSalvataggio.dsSalvataggio.ArValutazioneAssistita)
                                daSalvataggio.dsSalvataggio.ArValutazioneAssistita.AcceptChanges()

                                'Valutazione dell'utente
                                If stValCom.VUtestoCO <> "" Or stValCom.VUtestoNA <> "" Or stValCom.VUtestoNC <> "" Then
                                    ' The user evaluation row is added only when at least one VU
                                    ' text exists, with incrOrdine as its ordine.
                                    Dim arValutazioneNew As XSalvataggio.ArValutazioneRow = daSalvataggio.dsSalvataggio.ArValutazione.NewArValutazioneRow
                                    arValutazioneNew.comCodice = stValCom.codice
                                    arValutazioneNew.arvOrdine = ClassMain.AppPreferenze.incrOrdine
                                    arValutazioneNew.arvCO = Me.ConvertiCrLfTab(stValCom.VUtestoCO)
                                    arValutazioneNew.arvNA = Me.ConvertiCrLfTab(stValCom.VUtestoNA)
                                    arValutazioneNew.arvNC = Me.ConvertiCrLfTab(stValCom.VUtestoNC)
                                    daSalvataggio.dsSalvataggio.ArValutazione.AddArValutazioneRow(arValutazioneNew)
                                    daSalvataggio.daArValutazione.Update(daSalvataggio.dsSalvataggio.ArValutazione)
                                    daSalvataggio.dsSalvataggio.ArValutazione.AcceptChanges()
                                End If
                            End If


                        End If
                    Next x

                    'Salvataggio Variabili Risposte
                    For x = 0 To alEVDB.Count - 1

                        ' Since alEVDB holds only "si" or "no", vaeRisultato is always set to 1 or
                        ' 2.
                        Dim stEVDB As StrEVDB = alEVDB(x)

                        Dim evNew As XSalvataggio.ArVAElementiRow = daSalvataggio.dsSalvataggio.ArVAElementi.NewArVAElementiRow
                        evNew.comCodice = stEVDB.codice
                        evNew.evId = stEVDB.ev
                        Select Case stEVDB.ris
                            Case "si"
                                evNew.vaeRisultato = 1
                            Case "no"
                                evNew.vaeRisultato = 2
                        End Select
                        daSalvataggio.dsSalvataggio.ArVAElementi.AddArVAElementiRow(evNew)
                        daSalvataggio.daArVAElementi.Update(daSalvataggio.dsSalvataggio.ArVAElementi)
                        daSalvataggio.dsSalvataggio.ArVAElementi.AcceptChanges()

                    Next x


                    'Salvataggio Risposte Multiple
                    For x = 0 To alRMDB.Count - 1

                        ' Every multiple answer is saved with varStato 1. Duplicates in alRMDB
                        ' produce duplicate rows.
                        Dim stRMDB As StrRMDB = alRMDB(x)

                        Dim rmNew As XSalvataggio.ArVARisposteRow = daSalvataggio.dsSalvataggio.ArVARisposte.NewArVARisposteRow
                        rmNew.comCodice = stRMDB.codice
                        rmNew.evId = stRMDB.ev
                        rmNew.emId = stRMDB.em
                        rmNew.rmId = stRMDB.rm
                        rmNew.varStato = 1
                        daSalvataggio.dsSalvataggio.ArVARisposte.AddArVARisposteRow(rmNew)
                        daSalvataggio.daArVARisposte.Update(daSalvataggio.dsSalvataggio.ArVARisposte)
                        daSalvataggio.dsSalvataggio.ArVARisposte.AcceptChanges()

                    Next x


                End If

            End If

        Catch ex As Exception
            ' Any exception in a stage replaces the message with this generic one, and the caller
            ' then deletes the destination file.
            Return "Si è verificato un errore non previsto durante il processo di Importazione"
        End Try
        Return rvImportazioneDocumento
    End Function
    ''' <summary>
    ''' Linear search of alARElementiMultipli for the first entry with the given page, multipla and
    ''' sequence. When there is no match it returns an all-empty structure with em 0, which the
    ''' caller treats as not found.
    ''' </summary>
    Private Function DecodificaElmentoMultiplo(ByVal pagina As String, ByVal campo As String, ByVal numero As Integer) As StrVPARElementiMultipli
        Dim sElementiMultipli As StrVPARElementiMultipli
        sElementiMultipli.codice = ""
        sElementiMultipli.em = 0
        sElementiMultipli.ev = 0
        sElementiMultipli.multipla = ""
        sElementiMultipli.pagina = ""
        sElementiMultipli.seq = 0
        Try
            'Decodifica un elemento multiplo
            Dim x As Integer
            For x = 0 To alARElementiMultipli.Count - 1
                Dim mElementoMultiplo As StrVPARElementiMultipli = alARElementiMultipli(x)
                If mElementoMultiplo.pagina = pagina And mElementoMultiplo.multipla = campo And mElementoMultiplo.seq = numero Then
                    sElementiMultipli = mElementoMultiplo
                    Exit For
                End If
            Next x

        Catch ex As Exception
            sElementiMultipli.codice = ""
            sElementiMultipli.em = 0
            sElementiMultipli.ev = 0
            sElementiMultipli.multipla = ""
            sElementiMultipli.pagina = ""
            sElementiMultipli.seq = 0
        End Try
        Return sElementiMultipli
    End Function
    ''' <summary>
    ''' Linear search of alARRisposteMultiple for the first entry with the same codice, ev and em
    ''' whose rmold equals the old answer number. Without a match the result has rm 0.
    ''' </summary>
    Private Function DecodificaRispostaMultipla(ByVal codice As String, ByVal ev As Integer, ByVal em As Integer, ByVal rispostaTxt As String) As StrVPARRisposteMultiple
        Dim sRispostaMultipla As StrVPARRisposteMultiple
        sRispostaMultipla.codice = ""
        sRispostaMultipla.em = 0
        sRispostaMultipla.ev = 0
        sRispostaMultipla.progressivo = 0
        sRispostaMultipla.rm = 0
        sRispostaMultipla.rmold = 0
        ' The conversion is outside the Try, so a non-numeric token raises to
        ' ImportazioneDocumento rather than returning the empty structure.
        Dim rispostaNum As Integer = CInt(rispostaTxt)
        Try
            'Decodifica una risposta multipla
            Dim x As Integer
            For x = 0 To alARRisposteMultiple.Count - 1
                Dim mRisposteMultiple As StrVPARRisposteMultiple = alARRisposteMultiple(x)
                If mRisposteMultiple.codice = codice And mRisposteMultiple.ev = ev And mRisposteMultiple.em = em And mRisposteMultiple.rmold = rispostaNum Then
                    sRispostaMultipla = mRisposteMultiple
                    Exit For
                End If
            Next x

        Catch ex As Exception
            sRispostaMultipla.codice = ""
            sRispostaMultipla.em = 0
            sRispostaMultipla.ev = 0
            sRispostaMultipla.progressivo = 0
            sRispostaMultipla.rm = 0
            sRispostaMultipla.rmold = 0
        End Try
        Return sRispostaMultipla
    End Function
    ''' <summary>
    ''' Pads the comma number to three characters for the CommentiCommi keys: 3 gives "030", 12
    ''' gives "120". Numbers of 100 or more give four or more characters.
    ''' </summary>
    Private Function componinumeroComma(ByVal num As Integer) As String
        Dim rvComponinumeroComma As String = ""
        Try
            If num < 10 Then
                rvComponinumeroComma = "0" & num.ToString & "0"
                Return rvComponinumeroComma
            End If
            rvComponinumeroComma = num.ToString & "0"
        Catch ex As Exception
            rvComponinumeroComma = ""
        End Try
        Return rvComponinumeroComma
    End Function
    ''' <summary>
    ''' Marks the import as running, which makes the Closing handler refuse to close, and clears the
    ''' cancel flag. It locks the wizard buttons and clears the log and progress bar.
    ''' </summary>
    Private Sub StatoUIAvviaImportazione()
        Try
            'Setta lo stato dell'importazione
            statoImportazione.impEsecuzioneImportazioneInCorso = True
            Me.statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False

            'Setta i bottoni della wizard e dell'importazione
            Me.btnAnnulla.Enabled = False
            Me.btnIndietro.Enabled = False
            Me.btnAvviaOperazione.Enabled = False
            Me.btnAnnullaOperazione.Enabled = True
            Me.txtLog.Text = ""

            'Reset progress bar
            Me.ProgressBarOperazione.Value = 0
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Used after any failed or cancelled import: the form can close again, and the user can go
    ''' back or start another import. Fine stays disabled.
    ''' </summary>
    Private Sub StatoUIFermaImportazione()
        Try
            'Setta lo stato dell'importazione
            statoImportazione.impEsecuzioneImportazioneInCorso = False
            Me.statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False
            'Setta i bottoni della wizard e dell'importazione
            Me.btnAnnulla.Enabled = True
            Me.btnIndietro.Enabled = True
            Me.btnAvviaOperazione.Enabled = True
            Me.btnAnnullaOperazione.Enabled = False

            'Reset progress bar
            Me.ProgressBarOperazione.Value = 0
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' After success only Fine stays enabled, so a second import cannot be started from the same
    ''' form.
    ''' </summary>
    Private Sub StatoUIFineImportazione()
        Try
            'Setta lo stato dell'importazione
            statoImportazione.impEsecuzioneImportazioneInCorso = False
            Me.statoImportazione.impEsecuzioneImportazioneInCorsoAnnullata = False
            'Setta i bottoni della wizard e dell'importazione
            Me.btnAnnulla.Enabled = False
            Me.btnIndietro.Enabled = False
            Me.btnAvviaOperazione.Enabled = False
            Me.btnAnnullaOperazione.Enabled = False
            Me.btnFine.Enabled = True
            'Reset progress bar
            Me.ProgressBarOperazione.Value = 0
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns an empty string when the inputs are usable; otherwise it returns the reasons, each
    ''' preceded by a newline.
    ''' </summary>
    Private Function ControlloElementiImportazione() As String
        Dim errMessaggio As String = ""
        Try
            'Controllo file da salvare
            If statoImportazione.impFileDestinazione = "" Then
                ' A missing destination does not stop the later checks, but its message blocks the
                ' checks gated on an empty message.
                errMessaggio += Environment.NewLine + "Si è verificato un errore durante il processo, non è stato selezionato il file da salvare"
            End If
            'Controllo presenza file Analisi dei Rischi selezionati
            If statoImportazione.impFileAnalisi <> "" Then
                ' Only selected files are checked for existence; an empty path means the file is
                ' not imported.
                If Not ClassMain.FileExist(statoImportazione.impFileAnalisi) Then
                    'File importazione non trovato
                    errMessaggio += Environment.NewLine + "Si è verificato un errore durante il processo, il file selezionato dell'Analisi dei Rischi non è stato trovato"
                End If
            End If
            'Controllo presenza file Fascicolo Tecnico selezionati
            If statoImportazione.impFileFascicolo <> "" Then
                If Not ClassMain.FileExist(statoImportazione.impFileFascicolo) Then
                    'File importazione non trovato
                    errMessaggio += Environment.NewLine + "Si è verificato un errore durante il processo, il file selezionato del Fascicolo Tecnico non è stato trovato"
                End If
            End If
            'Controllo files di importazione selezionati
            If statoImportazione.impFileAnalisi = "" And statoImportazione.impFileFascicolo = "" And errMessaggio = "" Then
                'Nessun file selezionato da importare
                errMessaggio += Environment.NewLine + "Si è verificato un errore durante il processo, non è stato selezionato nessun file per l'importazione"
            End If
            ' Example: with no destination and no files, only the destination message is returned,
            ' because the "no file selected" check needs an empty message.
            If statoImportazione.impFileAnalisi <> "" And statoImportazione.impFileFascicolo <> "" And errMessaggio = "" Then
                If statoImportazione.impFileAnalisi = statoImportazione.impFileFascicolo Then
                    'Errore, le selezioni di importazione coincidono
                    errMessaggio += Environment.NewLine + "Si è verificato un errore durante il processo, i files dell'Analisi dei Rischi e del Fascicolo Tecnico selezionati coincidono"
                End If
            End If
            'Controllo affinchè sia stata selezionato almeno un file di importazione per la sezione uno
            If errMessaggio = "" Then
                ' The section-one source must be one of the selected files: "analisi" needs an
                ' analysis path and anything else needs a technical-file path.
                If statoImportazione.impSelezioneImportazioneSezioneUno = "analisi" Then
                    'Analisi dei Rischi selezionato
                    If statoImportazione.impFileAnalisi = "" Then
                        'Errore, non è stato selezionato alcun file per l'importazione della sezione Uno
                        errMessaggio += Environment.NewLine + "Si è verificato un errore durante il processo, impossibile importare i dati della sezione 1, il file dell'Analisi dei Rischi non è stato selezionato"
                    End If
                Else
                    'Fascicolo Tecnico selezionato
                    If statoImportazione.impFileFascicolo = "" Then
                        'Errore, non è stato selezionato alcun file per l'importazione della sezione Uno
                        errMessaggio += Environment.NewLine + "Si è verificato un errore durante il processo, impossibile importare i dati della sezione 1, il file del Fascicolo Tecnico non è stato selezionato"
                    End If
                End If
            End If
        Catch ex As Exception
            errMessaggio += Environment.NewLine + "Si è verificato un errore durante il processo, non è stato possibile verificare i parametri per l'importazione"
        End Try
        Return errMessaggio
    End Function
    ''' <summary>
    ''' Appends one line to the log, scrolls to the end and pumps messages. This is also where a
    ''' cancel click during a stage can be processed.
    ''' </summary>
    Private Sub ScriviLog(ByVal dato As String)
        Try
            If Me.txtLog.Text = "" Then
                Me.txtLog.Text = dato
            Else
                Me.txtLog.Text += Environment.NewLine + dato
            End If
            'Scrolla alla fine
            If txtLog.TextLength <> 0 Then
                ' Moving the selection to the end before ScrollToCaret keeps the newest line in
                ' view.
                Me.txtLog.Select(Me.txtLog.TextLength, 1)
                Me.txtLog.ScrollToCaret()
            End If
            Application.DoEvents()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reads the MODULOSALVATAGGIO record of a save file into a StrModuliSalvataggio. A missing
    ''' file, an empty path or any read failure returns the all-empty structure.
    ''' </summary>
    Private Function CaricaDatiModuloSalvataggio(ByVal filesalvataggio As String) As ClassMain.StrModuliSalvataggio
        Dim rvCaricaDatiModuloSalvataggio As New ClassMain.StrModuliSalvataggio
        rvCaricaDatiModuloSalvataggio.lingua = ""
        rvCaricaDatiModuloSalvataggio.percorsomodulosalvataggio = ""
        rvCaricaDatiModuloSalvataggio.percorsodirectorydsmodulosalvataggio = ""
        rvCaricaDatiModuloSalvataggio.schema = 0
        rvCaricaDatiModuloSalvataggio.software = ""
        rvCaricaDatiModuloSalvataggio.tipo = ""
        rvCaricaDatiModuloSalvataggio.versione = 0
        Try
            'Controllo se il file salvataggio esiste
            If filesalvataggio <> "" And File.Exists(filesalvataggio) Then
                'Carica le informazioni dalla ricerca
                Dim cnn As OleDbConnection = New OleDbConnection(ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + filesalvataggio + ";Jet OLEDB:Database Password=;Mode=Share Deny Write;"))
                ' The connection string adds Mode=Share Deny Write, so other writers are kept out
                ' while the record is read.
                Dim cmd As OleDbCommand = New OleDbCommand()

                cmd.Connection = cnn
                cmd.CommandType = CommandType.Text

                'Crea la query
                cmd.CommandText = "select * from DatiModulo where dmtipo = 'MODULOSALVATAGGIO'"

                'Carica i campi dal database
                Dim dr As OleDbDataReader = Nothing
                Try
                    cmd.Connection.Open()
                    dr = cmd.ExecuteReader()

                    'Carica i dati
                    Do While (dr.Read())
                        ' Every matching row overwrites the result, so with several rows the last
                        ' one read wins.
                        rvCaricaDatiModuloSalvataggio.lingua = dr("dmLingua").ToString
                        rvCaricaDatiModuloSalvataggio.percorsomodulosalvataggio = filesalvataggio
                        ' DirectCast needs the column to hold a boxed Integer. A null or
                        ' differently typed value throws, and the handler below resets every
                        ' field.
                        rvCaricaDatiModuloSalvataggio.schema = DirectCast(dr("dmSchema"), Integer)
                        rvCaricaDatiModuloSalvataggio.software = dr("dmSoftware").ToString
                        rvCaricaDatiModuloSalvataggio.tipo = dr("dmTipo").ToString
                        rvCaricaDatiModuloSalvataggio.versione = DirectCast(dr("dmVersione"), Integer)
                        'Imposto il percorso della directory dsmodulosalvataggio
                        If ClassMain.ScorporaFilePercorso(filesalvataggio, 1) <> "" And ClassMain.ScorporaFilePercorso(filesalvataggio, 2) <> "" Then
                            ' The data directory is built from ScorporaFilePercorso parts 2 and 1
                            ' as part2\part1_ds, and only when both parts are non-empty.
                            rvCaricaDatiModuloSalvataggio.percorsodirectorydsmodulosalvataggio = String.Concat(ClassMain.ScorporaFilePercorso(filesalvataggio, 2), "\", ClassMain.ScorporaFilePercorso(filesalvataggio, 1), "_ds")
                        End If
                    Loop

                Catch ex As Exception
                    rvCaricaDatiModuloSalvataggio.lingua = ""
                    rvCaricaDatiModuloSalvataggio.percorsomodulosalvataggio = ""
                    rvCaricaDatiModuloSalvataggio.percorsodirectorydsmodulosalvataggio = ""
                    rvCaricaDatiModuloSalvataggio.schema = 0
                    rvCaricaDatiModuloSalvataggio.software = ""
                    rvCaricaDatiModuloSalvataggio.tipo = ""
                    rvCaricaDatiModuloSalvataggio.versione = 0
                Finally

                    'Chiude la connessione
                    If Not IsNothing(dr) Then dr.Close()

                    ' The reader and the connection are closed on both the success and the failure
                    ' path.
                    If cmd.Connection.State = ConnectionState.Open Then
                        cmd.Connection.Close()
                    End If

                End Try
            End If
        Catch ex As Exception
            rvCaricaDatiModuloSalvataggio.lingua = ""
            rvCaricaDatiModuloSalvataggio.percorsomodulosalvataggio = ""
            rvCaricaDatiModuloSalvataggio.percorsodirectorydsmodulosalvataggio = ""
            rvCaricaDatiModuloSalvataggio.schema = 0
            rvCaricaDatiModuloSalvataggio.software = ""
            rvCaricaDatiModuloSalvataggio.tipo = ""
            rvCaricaDatiModuloSalvataggio.versione = 0
        End Try
        Return rvCaricaDatiModuloSalvataggio
    End Function
    ''' <summary>
    ''' Returns 1 if any registered module has the given version and 0 otherwise, including when no
    ''' modules are registered. The loop reads every module without stopping early.
    ''' </summary>
    Private Function VerificaDisponibilitaModuloValutativoCorrispondente(ByVal versione As Integer) As Integer
        Dim rvVerificaDisponibilitaModuloValutativoCorrispondente As Integer = 0
        Try
            'Controllo la versione del modulo valutativo
            If ClassMain.Moduli.Count <> 0 Then

                Dim x As Integer
                For x = 0 To ClassMain.Moduli.Count - 1
                    Dim mModuloValutativo As ClassMain.StrModuliValutativi = ClassMain.Moduli(x)
                    If mModuloValutativo.versione = versione Then
                        rvVerificaDisponibilitaModuloValutativoCorrispondente = 1
                    End If
                Next x

            End If
        Catch ex As Exception
            rvVerificaDisponibilitaModuloValutativoCorrispondente = 0
            Exit Function
        End Try
        Return rvVerificaDisponibilitaModuloValutativoCorrispondente
    End Function
    ''' <summary>
    ''' Returns 1 only when all three values equal the application's preset name, save-schema
    ''' version and language.
    ''' </summary>
    Private Function VerificaCorrispondenzaSoftwareLinguaSchema(ByVal nomeSoftware As String, ByVal versioneSchemaModuliSalvataggio As Integer, ByVal linguaApplicazione As String) As Integer
        Dim rvVerificaCorrispondenzaSoftwareLinguaSchema As Integer = 0
        Try
            If ClassMain.AppPreImpostazioni.nomeSoftware = nomeSoftware And ClassMain.AppPreImpostazioni.versioneSchemaModuliSalvataggio = versioneSchemaModuliSalvataggio And ClassMain.AppPreImpostazioni.linguaApplicazione = linguaApplicazione Then
                rvVerificaCorrispondenzaSoftwareLinguaSchema = 1
            End If
        Catch ex As Exception
            rvVerificaCorrispondenzaSoftwareLinguaSchema = 0
            Exit Function
        End Try
        Return rvVerificaCorrispondenzaSoftwareLinguaSchema
    End Function
    ''' <summary>
    ''' Returns the module with the given version; when several match, the last one in
    ''' ClassMain.Moduli wins. Without a match the result is a new, default structure.
    ''' </summary>
    Private Function GetModuloValutativoCorrispondente(ByVal versione As Integer) As ClassMain.StrModuliValutativi
        Dim mModuloValutativoCorrispondente As New ClassMain.StrModuliValutativi
        Try
            If ClassMain.Moduli.Count <> 0 Then
                Dim x As Integer
                For x = 0 To ClassMain.Moduli.Count - 1
                    Dim mModuloValutativo As ClassMain.StrModuliValutativi = ClassMain.Moduli(x)
                    If mModuloValutativo.versione = versione Then
                        mModuloValutativoCorrispondente = mModuloValutativo
                    End If
                Next x
            End If
        Catch ex As Exception
            mModuloValutativoCorrispondente = Nothing
            Exit Function
        End Try
        Return mModuloValutativoCorrispondente
    End Function
    ''' <summary>
    ''' A risk analysis file is accepted only if, ignoring case, some line starts with each of the
    ''' three prefixes below; the three may be on different lines. It runs before broken lines are
    ''' rejoined.
    ''' </summary>
    Private Function VerificaValiditaAnalisi(ByVal arFileAnalisi As String()) As Boolean
        Dim rvVerificaValiditaAnalisi As Boolean = False
        Try
            Dim codicecaso1 As String = "od110-01"
            Dim pagineparzialicaso1 As String = "rs11300-010"
            Dim nvcaso1 As String = "nv11030"

            Dim primacondizione As Boolean = False
            Dim secondacondizione As Boolean = False
            Dim terzacondizione As Boolean = False

            Dim q As Integer
            For q = 0 To arFileAnalisi.Length - 1
                ' The flags are only ever set, never cleared, so the order of the lines does not
                ' matter.
                If arFileAnalisi(q).ToLower.StartsWith(codicecaso1.ToLower) Then primacondizione = True
                If arFileAnalisi(q).ToLower.StartsWith(pagineparzialicaso1.ToLower) Then secondacondizione = True
                If arFileAnalisi(q).ToLower.StartsWith(nvcaso1.ToLower) Then terzacondizione = True
            Next q

            'Verifica la validità del file
            If primacondizione And secondacondizione And terzacondizione Then
                rvVerificaValiditaAnalisi = True
            End If
        Catch ex As Exception
            rvVerificaValiditaAnalisi = False
            Exit Function
        End Try
        Return rvVerificaValiditaAnalisi
    End Function
    ''' <summary>
    ''' Same three-prefix test as VerificaValiditaAnalisi, with the technical file's own prefixes.
    ''' </summary>
    Private Function VerificaValiditaFascicolo(ByVal arFileFascicolo As String()) As Boolean
        Dim rvVerificaValiditaFascicolo As Boolean = False
        Try
            Dim codicecaso1 As String = "od110-01"
            Dim pagineparzialicaso1 As String = "df11030-01"
            Dim nvcaso1 As String = "al11030-01-01"

            Dim primacondizione As Boolean = False
            Dim secondacondizione As Boolean = False
            Dim terzacondizione As Boolean = False

            Dim q As Integer
            For q = 0 To arFileFascicolo.Length - 1
                If arFileFascicolo(q).ToLower.StartsWith(codicecaso1.ToLower) Then primacondizione = True
                If arFileFascicolo(q).ToLower.StartsWith(pagineparzialicaso1.ToLower) Then secondacondizione = True
                If arFileFascicolo(q).ToLower.StartsWith(nvcaso1.ToLower) Then terzacondizione = True
            Next q

            'Verifica la validità del file
            If primacondizione And secondacondizione And terzacondizione Then
                rvVerificaValiditaFascicolo = True
            End If
        Catch ex As Exception
            rvVerificaValiditaFascicolo = False
            Exit Function
        End Try
        Return rvVerificaValiditaFascicolo
    End Function
    ''' <summary>
    ''' Rejoins lines split by embedded line breaks. A line without a valid prefix is appended to
    ''' the last valid line with the "#chr(1310)#" marker and blanked. The remaining lines are then
    ''' rejoined with CR LF and split again.
    ''' </summary>
    Private Function CorrezioneFileimportazioneAnalisi(ByVal arFileAnalisi As String()) As String()
        Dim rvCorrezioneFileimportazioneAnalisi As String() = Nothing
        Try
            Dim rigabuona As Integer = 0

            'Sistema la codifica del file
            Dim q As Integer
            ' Example: {"rs1a<TAB>c<TAB>uno", "due", "nv1b<TAB>c<TAB>x"} becomes
            ' {"rs1a<TAB>c<TAB>uno#chr(1310)#due", "nv1b<TAB>c<TAB>x"}. An empty line counts as
            ' invalid and so keeps a blank line inside the previous value.
            For q = 0 To arFileAnalisi.Length - 1
                If RigaValidaAnalisi(arFileAnalisi(q)) Then
                    rigabuona = q
                    'Risistema riga
                Else
                    ' The input array is modified in place; the caller replaces its reference with
                    ' the result, so only the result is used afterwards.
                    arFileAnalisi(rigabuona) = arFileAnalisi(rigabuona) + "#chr(1310)#" + arFileAnalisi(q)
                    arFileAnalisi(q) = ""
                End If
            Next q

            'Copia il file al posto giusto

            Dim codifica As String = ""
            Dim w As Integer
            For w = 0 To arFileAnalisi.Length - 1
                If arFileAnalisi(w) <> "" Then
                    codifica += arFileAnalisi(w)
                    ' The split can leave an empty trailing element. Every scan in
                    ' ImportazioneDocumento skips empty lines, so such elements are harmless.
                    If w <> arFileAnalisi.Length - 1 Then
                        codifica += vbCrLf
                    End If
                End If
            Next w

            ' Regex.Split on the pattern \r\n separates exactly at the CR LF pairs added above.
            rvCorrezioneFileimportazioneAnalisi = Regex.Split(codifica, "\r\n")
        Catch ex As Exception
            rvCorrezioneFileimportazioneAnalisi = Nothing
            Exit Function
        End Try
        Return rvCorrezioneFileimportazioneAnalisi
    End Function
    ''' <summary>
    ''' A risk analysis line is valid if, ignoring case, it starts with od1, rs1, df1, nv1 or oc1.
    ''' Anything else is treated as a continuation of the previous line.
    ''' </summary>
    Private Function RigaValidaAnalisi(ByVal riga As String) As Boolean
        Dim rvRigaValidaAnalisi As Boolean = False
        Try
            'Riga valida?
            If (riga.ToLower.StartsWith("od1")) Or (riga.ToLower.StartsWith("rs1")) Or (riga.ToLower.StartsWith("df1")) Or (riga.ToLower.StartsWith("nv1")) Or (riga.ToLower.StartsWith("oc1")) Then
                rvRigaValidaAnalisi = True
            End If
        Catch ex As Exception
            rvRigaValidaAnalisi = False
            Exit Function
        End Try
        Return rvRigaValidaAnalisi
    End Function
    ''' <summary>
    ''' Same rejoining as CorrezioneFileimportazioneAnalisi, using the technical file's line
    ''' prefixes.
    ''' </summary>
    Private Function CorrezioneFileimportazioneFascicolo(ByVal arFileFascicolo As String()) As String()
        Dim rvCorrezioneFileimportazioneFascicolo As String() = Nothing
        Try
            Dim rigabuona As Integer = 0

            'Sistema la codifica del file
            Dim q As Integer
            For q = 0 To arFileFascicolo.Length - 1
                If RigaValidaFascicolo(arFileFascicolo(q)) Then
                    rigabuona = q
                    'Risistema riga
                Else
                    arFileFascicolo(rigabuona) = arFileFascicolo(rigabuona) + "#chr(1310)#" + arFileFascicolo(q)
                    arFileFascicolo(q) = ""
                End If
            Next q

            'Copia il file al posto giusto

            Dim codifica As String = ""
            Dim w As Integer
            For w = 0 To arFileFascicolo.Length - 1
                If arFileFascicolo(w) <> "" Then
                    codifica += arFileFascicolo(w)
                    If w <> arFileFascicolo.Length - 1 Then
                        codifica += vbCrLf
                    End If
                End If
            Next w

            rvCorrezioneFileimportazioneFascicolo = Regex.Split(codifica, "\r\n")
        Catch ex As Exception
            rvCorrezioneFileimportazioneFascicolo = Nothing
            Exit Function
        End Try
        Return rvCorrezioneFileimportazioneFascicolo
    End Function
    ''' <summary>
    ''' A technical-file line is valid if, ignoring case, it starts with od1, df1 or al1.
    ''' </summary>
    Private Function RigaValidaFascicolo(ByVal riga As String) As Boolean
        Dim rvRigaValidaFascicolo As Boolean = False
        Try
            'Riga valida?
            If (riga.ToLower.StartsWith("od1")) Or (riga.ToLower.StartsWith("df1")) Or (riga.ToLower.StartsWith("al1")) Then
                rvRigaValidaFascicolo = True
            End If
        Catch ex As Exception
            rvRigaValidaFascicolo = False
            Exit Function
        End Try
        Return rvRigaValidaFascicolo
    End Function
    ''' <summary>
    ''' Turns the import markers back into control characters before saving: "#chr(9)#" becomes a
    ''' tab and "#chr(1310)#" becomes CR LF. For example "a#chr(1310)#b" becomes "a", CR LF, "b".
    ''' </summary>
    Private Function ConvertiCrLfTab(ByVal dato As String) As String
        dato = dato.Replace("#chr(9)#", Convert.ToChar(9))
        dato = dato.Replace("#chr(1310)#", Convert.ToChar(13) & Convert.ToChar(10))
        Return dato
    End Function
    ''' <summary>
    ''' Writes the MODULOSALVATAGGIO record of the source module into the copied save file, unless
    ''' it already has one. A failure is reported only through ClassMain.AppErrore, which
    ''' ImportazioneDocumento checks right after the call.
    ''' </summary>
    Private Sub InserisciDatiModuloSalvataggioVersionePrecedente(ByVal filesalvataggio As String, ByRef MVOrigine As ClassMain.StrModuliValutativi)
        Try
            'Primo comando verifica se è già stato inserito il modulo salvataggio
            Dim cnnVerifica As OleDbConnection = New OleDbConnection(ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + filesalvataggio + ";Jet OLEDB:Database Password=;"))
            ' The count query and the insert share one connection, so the insert can reuse the
            ' connection the count opened.
            Dim cmdCerca As OleDbCommand = New OleDbCommand
            cmdCerca.Connection = cnnVerifica
            cmdCerca.CommandType = CommandType.Text
            cmdCerca.CommandText = "select count(*) from DatiModulo where dmtipo = 'MODULOSALVATAGGIO'"
            'Secondo comando inserisci il record del modulo salvataggio
            Dim cmdInsert As OleDbCommand = New OleDbCommand
            cmdInsert.Connection = cnnVerifica
            cmdInsert.CommandType = CommandType.Text
            ' OLE DB binds ? placeholders by position, not by name, so the parameters must stay in
            ' the order dmData, dmLingua, dmSchema, dmSoftware, dmVersione. dmNote and dmTipo are
            ' fixed in the text.
            cmdInsert.CommandText = "INSERT INTO DatiModulo (dmData, dmLingua, dmNote, dmSchema, dmSoftware, dmTipo, dmVersione) VALUES (?, ?, '', ?, ?, 'MODULOSALVATAGGIO', ?)"
            ' If(value, "") replaces a Nothing string with an empty one, so these parameters are
            ' never null.
            cmdInsert.Parameters.AddWithValue("@dmData", If(MVOrigine.data, ""))
            cmdInsert.Parameters.AddWithValue("@dmLingua", If(MVOrigine.lingua, ""))
            cmdInsert.Parameters.AddWithValue("@dmSchema", MVOrigine.schema)
            cmdInsert.Parameters.AddWithValue("@dmSoftware", If(MVOrigine.software, ""))
            cmdInsert.Parameters.AddWithValue("@dmVersione", MVOrigine.versione)
            Try
                cmdCerca.Connection.Open()
                ' The row is inserted only when no MODULOSALVATAGGIO row exists in the copied
                ' empty file. A failure sets AppErrore 11, which ends the import.
                If CInt(cmdCerca.ExecuteScalar) = 0 Then
                    'Esecuzione secondo comando
                    If cmdInsert.Connection.State <> ConnectionState.Open Then
                        cmdInsert.Connection.Open()
                    End If
                    cmdInsert.ExecuteNonQuery()
                End If
            Catch exD As Exception
                'Nessun Dato Modulo Salvataggio
                ClassMain.AppErrore.numero = 11
                ' Error 11 is read by ImportazioneDocumento as a failure, and it returns this
                ' description as the import's error.
                ClassMain.AppErrore.descrizione = "Si è verificato un errore durante la scrittura dei dati del modulo nel file " + filesalvataggio
            Finally

                ' Both checks test the same shared connection, so it is closed once.
                If cmdCerca.Connection.State = ConnectionState.Open Then
                    cmdCerca.Connection.Close()
                End If

                If cmdInsert.Connection.State = ConnectionState.Open Then
                    cmdInsert.Connection.Close()
                End If

            End Try
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Loads the eight schemas in a fixed order and stops at the first one that fails. That
    ''' loader's message is returned, and the later ArrayLists are not rebuilt.
    ''' </summary>
    Private Function CaricamentoSchemiVersionePrecedente(ByRef dtVariabili As XModulo.VariabiliDataTable) As String
        Dim errore As String = ""
        Try
            'CaricaSchemaFTARElementiCompilativi
            If errore = "" Then
                errore = CaricaSchemaFTARElementiCompilativi(dtVariabili)
            End If
            'CaricaSchemaFTCommiValutazione
            If errore = "" Then
                errore = CaricaSchemaFTCommiValutazione(dtVariabili)
            End If
            'CaricaSchemaFTAllegati
            If errore = "" Then
                errore = CaricaSchemaFTAllegati(dtVariabili)
            End If
            'CaricaSchemaARCommentiCommi
            If errore = "" Then
                errore = CaricaSchemaARCommentiCommi(dtVariabili)
            End If
            'CaricaSchemaARElementiMultipli
            If errore = "" Then
                errore = CaricaSchemaARElementiMultipli(dtVariabili)
            End If
            'CaricaSchemaARElementiValutativi
            If errore = "" Then
                errore = CaricaSchemaARElementiValutativi(dtVariabili)
            End If
            'CaricaSchemaARNoteBranotix
            If errore = "" Then
                errore = CaricaSchemaARNoteBranotix(dtVariabili)
            End If
            'CaricaSchemaARRisposteMultiple
            If errore = "" Then
                errore = CaricaSchemaARRisposteMultiple(dtVariabili)
            End If
        Catch ex As Exception
            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"
        End Try
        Return errore
    End Function
    ''' <summary>
    ''' Every schema loader follows the same pattern: find the Variabili row by name, split its
    ''' value on CR LF, and split each line on tabs. A missing variable, or any line with too few
    ''' columns (including a trailing empty line), returns the generic error.
    ''' </summary>
    Private Function CaricaSchemaFTARElementiCompilativi(ByRef dtVariabili As XModulo.VariabiliDataTable) As String
        Dim errore As String = ""
        Try
            Dim nome As String = "VPFTAR_ElementiCompilativi"
            Dim valore As String = ""

            Dim variabiledatarow As XModulo.VariabiliRow = dtVariabili.FindByvarVariabile(nome)
            If Not variabiledatarow Is Nothing Then
                valore = variabiledatarow.varValore

                ' Each schema line here must have at least three columns: page, field and element
                ' code.
                Dim arArray As String() = Regex.Split(valore, "\r\n")
                alFTARElementiCompilativi = New ArrayList()
                Dim x As Integer
                For x = 0 To arArray.Length - 1
                    Dim str As StrVPFTARElementiCompilativi

                    str.pagina = arArray(x).Split(CChar(vbTab))(0)
                    str.campo = arArray(x).Split(CChar(vbTab))(1)
                    str.codice = arArray(x).Split(CChar(vbTab))(2)

                    alFTARElementiCompilativi.Add(str)
                Next x

                Return errore
            End If

            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"

        Catch ex As Exception
            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"
        End Try
        Return errore
    End Function
    ''' <summary>
    ''' Each schema line needs two columns, page and comma code.
    ''' </summary>
    Private Function CaricaSchemaFTCommiValutazione(ByRef dtVariabili As XModulo.VariabiliDataTable) As String
        Dim errore As String = ""
        Try
            Dim nome As String = "VPFT_CommiValutazione"
            Dim valore As String = ""

            Dim variabiledatarow As XModulo.VariabiliRow = dtVariabili.FindByvarVariabile(nome)
            If Not variabiledatarow Is Nothing Then
                valore = variabiledatarow.varValore

                Dim arArray As String() = Regex.Split(valore, "\r\n")
                alFTCommiValutazione = New ArrayList()
                Dim x As Integer
                For x = 0 To arArray.Length - 1
                    Dim str As StrVPFTCommiValutazione

                    str.pagina = arArray(x).Split(CChar(vbTab))(0)
                    str.codice = arArray(x).Split(CChar(vbTab))(1)

                    alFTCommiValutazione.Add(str)
                Next x

                Return errore
            End If

            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"

        Catch ex As Exception
            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"
        End Try
        Return errore
    End Function
    ''' <summary>
    ''' The third column is converted with CInt, so a non-numeric count makes the loader return the
    ''' error.
    ''' </summary>
    Private Function CaricaSchemaFTAllegati(ByRef dtVariabili As XModulo.VariabiliDataTable) As String
        Dim errore As String = ""
        Try
            Dim nome As String = "VPFT_Allegati"
            Dim valore As String = ""

            Dim variabiledatarow As XModulo.VariabiliRow = dtVariabili.FindByvarVariabile(nome)
            If Not variabiledatarow Is Nothing Then
                valore = variabiledatarow.varValore

                Dim arArray As String() = Regex.Split(valore, "\r\n")
                alFTAllegati = New ArrayList()
                Dim x As Integer
                For x = 0 To arArray.Length - 1
                    Dim str As StrVPFTAllegati

                    str.pagina = arArray(x).Split(CChar(vbTab))(0)
                    str.codice = arArray(x).Split(CChar(vbTab))(1)
                    str.numero = CInt(arArray(x).Split(CChar(vbTab))(2))

                    alFTAllegati.Add(str)
                Next x

                Return errore
            End If

            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"

        Catch ex As Exception
            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"
        End Try
        Return errore
    End Function
    ''' <summary>
    ''' Columns: page, comma code and number of commas, the last converted with CInt.
    ''' </summary>
    Private Function CaricaSchemaARCommentiCommi(ByRef dtVariabili As XModulo.VariabiliDataTable) As String
        Dim errore As String = ""
        Try
            Dim nome As String = "VPAR_CommentiCommi"
            Dim valore As String = ""

            Dim variabiledatarow As XModulo.VariabiliRow = dtVariabili.FindByvarVariabile(nome)
            If Not variabiledatarow Is Nothing Then
                valore = variabiledatarow.varValore

                Dim arArray As String() = Regex.Split(valore, "\r\n")
                alARCommentiCommi = New ArrayList()
                Dim x As Integer
                For x = 0 To arArray.Length - 1
                    Dim str As StrVPARCommentiCommi

                    str.pagina = arArray(x).Split(CChar(vbTab))(0)
                    str.codice = arArray(x).Split(CChar(vbTab))(1)
                    str.numeroComma = CInt(arArray(x).Split(CChar(vbTab))(2))

                    alARCommentiCommi.Add(str)
                Next x

                Return errore
            End If

            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"

        Catch ex As Exception
            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"
        End Try
        Return errore
    End Function
    ''' <summary>
    ''' Each line needs six columns; the last three are converted with CInt, and any conversion
    ''' failure returns the error.
    ''' </summary>
    Private Function CaricaSchemaARElementiMultipli(ByRef dtVariabili As XModulo.VariabiliDataTable) As String
        Dim errore As String = ""
        Try
            Dim nome As String = "VPAR_ElementiMultipli"
            Dim valore As String = ""

            Dim variabiledatarow As XModulo.VariabiliRow = dtVariabili.FindByvarVariabile(nome)
            If Not variabiledatarow Is Nothing Then
                valore = variabiledatarow.varValore

                Dim arArray As String() = Regex.Split(valore, "\r\n")
                alARElementiMultipli = New ArrayList()
                Dim x As Integer
                For x = 0 To arArray.Length - 1
                    Dim str As StrVPARElementiMultipli

                    str.pagina = arArray(x).Split(CChar(vbTab))(0)
                    str.multipla = arArray(x).Split(CChar(vbTab))(1)
                    str.codice = arArray(x).Split(CChar(vbTab))(2)
                    str.ev = CInt(arArray(x).Split(CChar(vbTab))(3))
                    str.seq = CInt(arArray(x).Split(CChar(vbTab))(4))
                    str.em = CInt(arArray(x).Split(CChar(vbTab))(5))

                    alARElementiMultipli.Add(str)
                Next x

                Return errore
            End If

            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"

        Catch ex As Exception
            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"
        End Try
        Return errore
    End Function
    ''' <summary>
    ''' Columns: page, field, comma code and the evId offset, the last converted with CInt.
    ''' </summary>
    Private Function CaricaSchemaARElementiValutativi(ByRef dtVariabili As XModulo.VariabiliDataTable) As String
        Dim errore As String = ""
        Try
            Dim nome As String = "VPAR_ElementiValutativi"
            Dim valore As String = ""

            Dim variabiledatarow As XModulo.VariabiliRow = dtVariabili.FindByvarVariabile(nome)
            If Not variabiledatarow Is Nothing Then
                valore = variabiledatarow.varValore

                Dim arArray As String() = Regex.Split(valore, "\r\n")
                alARElementiValutativi = New ArrayList()
                Dim x As Integer
                For x = 0 To arArray.Length - 1
                    Dim str As StrVPARElementiValutativi

                    str.pagina = arArray(x).Split(CChar(vbTab))(0)
                    str.campo = arArray(x).Split(CChar(vbTab))(1)
                    str.codice = arArray(x).Split(CChar(vbTab))(2)
                    str.ev = CInt(arArray(x).Split(CChar(vbTab))(3))

                    alARElementiValutativi.Add(str)
                Next x

                Return errore
            End If

            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"

        Catch ex As Exception
            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"
        End Try
        Return errore
    End Function
    ''' <summary>
    ''' Columns: page, comma code and comma number, the last converted with CInt.
    ''' </summary>
    Private Function CaricaSchemaARNoteBranotix(ByRef dtVariabili As XModulo.VariabiliDataTable) As String
        Dim errore As String = ""
        Try
            Dim nome As String = "VPAR_NoteBranotix"
            Dim valore As String = ""

            Dim variabiledatarow As XModulo.VariabiliRow = dtVariabili.FindByvarVariabile(nome)
            If Not variabiledatarow Is Nothing Then
                valore = variabiledatarow.varValore

                Dim arArray As String() = Regex.Split(valore, "\r\n")
                alARNoteBranotix = New ArrayList()
                Dim x As Integer
                For x = 0 To arArray.Length - 1
                    Dim str As StrVPARNoteBranotix

                    str.pagina = arArray(x).Split(CChar(vbTab))(0)
                    str.codice = arArray(x).Split(CChar(vbTab))(1)
                    str.numerocomma = CInt(arArray(x).Split(CChar(vbTab))(2))

                    alARNoteBranotix.Add(str)
                Next x

                Return errore
            End If

            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"

        Catch ex As Exception
            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"
        End Try
        Return errore
    End Function
    ''' <summary>
    ''' Each line needs at least seven columns. Column 3 is skipped, and columns 1, 2, 4, 5 and 6
    ''' must be numeric.
    ''' </summary>
    Private Function CaricaSchemaARRisposteMultiple(ByRef dtVariabili As XModulo.VariabiliDataTable) As String
        Dim errore As String = ""
        Try
            Dim nome As String = "VPAR_RisposteMultiple"
            Dim valore As String = ""

            Dim variabiledatarow As XModulo.VariabiliRow = dtVariabili.FindByvarVariabile(nome)
            If Not variabiledatarow Is Nothing Then
                valore = variabiledatarow.varValore

                Dim arArray As String() = Regex.Split(valore, "\r\n")
                alARRisposteMultiple = New ArrayList()
                Dim x As Integer
                For x = 0 To arArray.Length - 1
                    Dim str As StrVPARRisposteMultiple

                    str.codice = arArray(x).Split(CChar(vbTab))(0)
                    str.ev = CInt(arArray(x).Split(CChar(vbTab))(1))
                    str.em = CInt(arArray(x).Split(CChar(vbTab))(2))
                    str.progressivo = CInt(arArray(x).Split(CChar(vbTab))(4))
                    str.rmold = CInt(arArray(x).Split(CChar(vbTab))(5))
                    str.rm = CInt(arArray(x).Split(CChar(vbTab))(6))

                    alARRisposteMultiple.Add(str)
                Next x

                Return errore
            End If

            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"

        Catch ex As Exception
            errore = "Si è verificato un errore non previsto durante il caricamento degli schemi"
        End Try
        Return errore
    End Function

End Class
