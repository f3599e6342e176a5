''' <summary>
''' A four-step wizard copies a document file (opened as a Jet database), and the pictures and
''' attachments its tables reference, into a chosen folder, then rewrites those references inside
''' the copy. The pages fill statoDistribuzione with the source file, the destination folder and one
''' option. The start button on the last page runs AvviaProcessoDistribuzione, which validates them
''' and calls DistribuzioneDocumento. That method copies the document, creates a "_ds" folder beside
''' the copy, loads the copy's tables, passes each referenced file to DistribuisciFile and saves the
''' changed rows. The run and cancel flags in statoDistribuzione link the buttons, the Closing
''' handler and the step checks, while Application.DoEvents lets clicks arrive mid-run.
''' </summary>
Public Class FrmDistribuzioneDocumento
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Designer constructor: InitializeComponent must run before any handler touches the controls,
    ''' and all wizard state is set later in the Load handler, not here.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    '****************************************************************************************************************************
    '**** VARIABILI
    '****************************************************************************************************************************
    Private statoDistribuzione As ClassMain.StrDistribuzione
    ''' <summary>
    ''' Nothing sets it to True, so the Closing handler cancels no close for it.
    ''' </summary>
    Private flagannullachiusuraform As Boolean = False
    ''' <summary>
    ''' Files already copied during the current run. DistribuzioneDocumento replaces it with a new
    ''' list at the start of each run, and DistribuisciFile searches it so that a file referenced
    ''' more than once is copied only once. It stays Nothing until the first run starts.
    ''' </summary>
    Private ListaFiles As ArrayList

    '****************************************************************************************************************************
    '**** CARICAMENTO MODULO
    '****************************************************************************************************************************
    Private Sub FrmDistribuzioneDocumento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' InizializzaDistribuzione must come first: it sets disSequenzaWizard to 1, which
        ' ControllerWizard then reads to show the first page.
        InizializzaDistribuzione()
        ControllerWizard()
    End Sub

    '****************************************************************************************************************************
    '**** CHIUSURA MODULO
    '****************************************************************************************************************************
    Private Sub FrmDistribuzioneDocumento_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Nothing sets the flag, so this check cancels no close.
        If flagannullachiusuraform Then
            e.Cancel = True
            flagannullachiusuraform = False
        End If
        ' Application.DoEvents during a run lets a close request arrive while files are being
        ' copied; refusing it while disEsecuzioneDistribuzioneInCorso is True keeps the run from
        ' being cut off. StatoUIFermaDistribuzione and StatoUIFineDistribuzione both clear the
        ' flag, so closing works again after either.
        If statoDistribuzione.disEsecuzioneDistribuzioneInCorso Then
            e.Cancel = True
            flagannullachiusuraform = False
        End If
    End Sub

    '****************************************************************************************************************************
    '**** GESTIONE UI WIZARD
    '****************************************************************************************************************************
    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Try
            ' If a run were in progress the Closing handler would still cancel, but
            ' StatoUIAvviaDistribuzione disables this button for the whole run.
            flagannullachiusuraform = False
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndietro.Click
        Try
            ' No bounds check here: the button states set by ControllerWizard keep the step within
            ' 1..4, because Indietro is disabled on step 1 and Avanti on step 4.
            statoDistribuzione.disSequenzaWizard = statoDistribuzione.disSequenzaWizard - 1
            ControllerWizard()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click
        Try
            ' The step advances without validating the page; empty or wrong inputs are caught only
            ' when the operation starts, by ControlloElementiDistribuzione.
            statoDistribuzione.disSequenzaWizard = statoDistribuzione.disSequenzaWizard + 1
            ControllerWizard()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only StatoUIFineDistribuzione enables this button, after a successful run, so the running
    ''' flag has already been cleared and the close goes through.
    ''' </summary>
    Private Sub btnFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFine.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnSfogliaFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaFile.Click
        Try
            ' SelezioneFileDaDistribuire returns an empty string when the user cancels or an error
            ' occurs, so cancelling the dialog also clears any file chosen earlier.
            txtFile.Text = SelezioneFileDaDistribuire()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnSfogliaCartella_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaCartella.Click
        Try
            ' Same pattern as the file picker: cancelling the folder dialog empties txtCartella.
            txtCartella.Text = SelezioneCartellaDestinazione()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnAvviaOperazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvviaOperazione.Click
        Try
            ' Runs synchronously on the UI thread; the form stays responsive only through the
            ' DoEvents calls made during the run.
            AvviaProcessoDistribuzione()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnAnnullaOperazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnullaOperazione.Click
        Try
            ' Only raises the flag. DistribuzioneDocumento reads it at its next checkpoint, so the
            ' step under way (for example a whole loop over records) finishes first. The button is
            ' disabled so the request is sent once; StatoUIFermaDistribuzione later clears both
            ' the flag and the button.
            statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata = True
            btnAnnullaOperazione.Enabled = False
        Catch ex As Exception
            ' If raising the flag fails, the button is re-enabled so the user can try again.
            btnAnnullaOperazione.Enabled = True
        End Try
    End Sub

    Private Sub InizializzaDistribuzione()
        ' Resets statoDistribuzione to its starting values: step 1, no file or folder, not
        ' running, not cancelled, and original paths to be removed. It then copies that option
        ' into the checkbox so the control and the structure agree before the first page shows.
        Try
            statoDistribuzione.disSequenzaWizard = 1
            statoDistribuzione.disFile = ""
            statoDistribuzione.disCartella = ""
            statoDistribuzione.disApriCartella = False
            statoDistribuzione.disEsecuzioneDistribuzioneInCorso = False
            statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata = False
            statoDistribuzione.disRimuoviPercorsiOriginali = True
            SelezionaOpzioniDistribuzione()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ControllerWizard()
        Try
            ' Every tab is hidden first so that only the page for the current step is visible;
            ' step n shows tab n - 1. A step outside 1..4 would leave all tabs hidden.
            For i As Int32 = 0 To utcDistribuzioneDocumento.Tabs.Count - 1
                utcDistribuzioneDocumento.Tabs(i).Visible = False
            Next
            Select Case statoDistribuzione.disSequenzaWizard
                Case 1
                    utcDistribuzioneDocumento.Tabs(0).Visible = True : btnIndietro.Enabled = False : btnAnnulla.Enabled = True : btnAvanti.Enabled = True : btnFine.Enabled = False
                Case 2
                    utcDistribuzioneDocumento.Tabs(1).Visible = True : btnIndietro.Enabled = True : btnAnnulla.Enabled = True : btnAvanti.Enabled = True : btnFine.Enabled = False
                Case 3
                    utcDistribuzioneDocumento.Tabs(2).Visible = True : btnIndietro.Enabled = True : btnAnnulla.Enabled = True : btnAvanti.Enabled = True : btnFine.Enabled = False
                Case 4
                    ' Step 4 is the run page: Avanti is disabled, the start button is enabled and
                    ' the cancel button disabled until a run begins.
                    utcDistribuzioneDocumento.Tabs(3).Visible = True : btnIndietro.Enabled = True : btnAnnulla.Enabled = True : btnAvanti.Enabled = False : btnAvviaOperazione.Enabled = True : btnAnnullaOperazione.Enabled = False : btnFine.Enabled = False
                    ' AssegnaParametriDistribuzione is the only place where the text boxes and
                    ' checkbox reach statoDistribuzione. Because it runs on every entry to step 4,
                    ' going back and editing a field is picked up on return.
                    AssegnaParametriDistribuzione()
                    MostraInformazionidiRiepilogo()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub AssegnaParametriDistribuzione()
        ' disCartella passes through ClassMain.RimuoviBarraFinalePercorsi before it is stored;
        ' every later path is built as disCartella & "\" & name. If an exception occurs, the
        ' values already assigned remain and the rest keep their earlier contents.
        Try
            'file
            statoDistribuzione.disFile = txtFile.Text
            'path
            statoDistribuzione.disCartella = ClassMain.RimuoviBarraFinalePercorsi(txtCartella.Text)
            'opzioni
            If Me.chkRimuoviPercorsiOriginali.Checked Then
                statoDistribuzione.disRimuoviPercorsiOriginali = True
            Else
                statoDistribuzione.disRimuoviPercorsiOriginali = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub MostraInformazionidiRiepilogo()
        Try
            ' The summary is built from the text boxes rather than from statoDistribuzione, so the
            ' folder shows exactly as typed. The label is cleared first so that repeated visits to
            ' step 4 do not append to it.
            lblRiepilogo.Text = ""
            lblRiepilogo.Text = lblRiepilogo.Text & "File da Distribuire: " & txtFile.Text & Environment.NewLine & Environment.NewLine
            lblRiepilogo.Text = lblRiepilogo.Text & "Cartella Destinazione: " & txtCartella.Text
        Catch ex As Exception
            ' Any failure leaves the label blank instead of showing a partial summary.
            lblRiepilogo.Text = ""
        End Try
    End Sub
    Private Sub SelezionaOpzioniDistribuzione()
        ' Copies disRimuoviPercorsiOriginali into the checkbox; AssegnaParametriDistribuzione
        ' makes the reverse copy.
        Try
            If statoDistribuzione.disRimuoviPercorsiOriginali Then
                chkRimuoviPercorsiOriginali.Checked = True
            Else
                chkRimuoviPercorsiOriginali.Checked = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Function SelezioneFileDaDistribuire() As String
        Dim strScelta As String = ""
        Try
            'file da aprire
            Dim oApriFile As New OpenFileDialog()
            oApriFile.Title = "File da distribuire..."
            oApriFile.FileName = ""
            oApriFile.Filter = "Files vf5 (*.vf5)|*.vf5|Tutti i files (*.*)|*.*"
            oApriFile.FilterIndex = 0
            ' RestoreDirectory puts the process's current directory back after the dialog closes,
            ' so browsing does not change where relative paths resolve. The Check* settings make
            ' the dialog refuse names of missing files or folders; ControlloElementiDistribuzione
            ' checks again at run time.
            oApriFile.RestoreDirectory = True
            oApriFile.CheckFileExists = True
            oApriFile.CheckPathExists = True
            oApriFile.ValidateNames = True
            'chiedo conferma file da aprire
            If (oApriFile.ShowDialog() = DialogResult.OK) Then
                ' Only an OK result returns a path; Cancel leaves the empty default.
                strScelta = oApriFile.FileName
            End If
        Catch ex As Exception
            strScelta = ""
        End Try
        Return strScelta
    End Function
    Private Function SelezioneCartellaDestinazione() As String
        Dim strScelta As String = ""
        Try
            Dim oSelezionaCartella As New FolderBrowserDialog()
            ' Lets the user create the destination folder from within the dialog.
            oSelezionaCartella.ShowNewFolderButton = True
            If (oSelezionaCartella.ShowDialog() = DialogResult.OK) Then
                strScelta = oSelezionaCartella.SelectedPath
            End If
        Catch ex As Exception
            strScelta = ""
        End Try
        Return strScelta
    End Function
    Private Sub AvviaProcessoDistribuzione()
        Try
            ' The order of steps is: lock the UI and set the running flag, validate, distribute,
            ' then choose the final state. Every early exit goes through
            ' StatoUIFermaDistribuzione, which re-enables the start button;
            ' StatoUIFineDistribuzione is reached only after a full run that was not cancelled.
            StatoUIAvviaDistribuzione()
            ' StatoUIAvviaDistribuzione has just emptied the log, so each run's log starts with
            ' this line.
            ScriviLog("Processo di distribuzione avviato...")
            ' Each validation message starts with a line break, and the messages are logged as one
            ' block; a non-empty result stops the run before anything is copied.
            Dim messaggiolocaleerrore As String = ControlloElementiDistribuzione()
            If messaggiolocaleerrore <> "" Then
                ScriviLog(messaggiolocaleerrore)
                StatoUIFermaDistribuzione()
                Exit Sub
            End If
            Dim messaggioerrore As String = ""
            ' An empty result means either success or cancellation, because DistribuzioneDocumento
            ' returns its still-empty message when the cancel flag is set. That is why there is a
            ' separate cancellation check below.
            messaggioerrore = DistribuzioneDocumento()
            If messaggioerrore <> "" Then
                ScriviLog(messaggioerrore)
                StatoUIFermaDistribuzione()
                Exit Sub
            End If
            ' The flag must be read before StatoUIFermaDistribuzione resets it to False. Files
            ' copied before the cancellation stay in the destination, so a new run into the same
            ' folder is refused by ControlloElementiDistribuzione because the document or its _ds
            ' folder already exists.
            If statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                ScriviLog("Distribuzione Documento Interrotta. La distribuzione è stata annullata dall'utente")
                StatoUIFermaDistribuzione()
                Exit Sub
            End If
            ScriviLog("Processo di distribuzione del documento terminato.")
            StatoUIFineDistribuzione()
        Catch ex As Exception
            ' Unexpected errors here are not logged; the UI is only returned to the ready state.
            StatoUIFermaDistribuzione()
        End Try
    End Sub

    '****************************************************************************************************************************
    '**** DISTRIBUZIONE
    '****************************************************************************************************************************
    Private Function DistribuzioneDocumento() As String
        ' risultato holds the error message that ends the run. It stays empty on success and on
        ' cancellation, and the caller tells those two apart by the cancel flag.
        Dim risultato As String = ""
        Dim cartellaDS As String = ""
        Dim cartellaDSCOPIA As String = ""
        Try

            'Copia Files
            ProgressBarOperazione.Minimum = 0
            ' Twelve checkpoints each add 1 to the bar (through the Allegato 2 step), so Value
            ' ends exactly at 12. Adding a checkpoint needs Maximum raised, because setting Value
            ' above Maximum throws and the outer Catch would turn that into the generic error.
            ProgressBarOperazione.Maximum = 12
            ' The copied document keeps the source file name (ScorporaFilePercorso part 0) and
            ' sits directly inside the destination folder.
            Dim distribuzionefiledestinazione As String = statoDistribuzione.disCartella & "\" & ClassMain.ScorporaFilePercorso(statoDistribuzione.disFile, 0)
            ' cartellaDS is the new companion folder beside the copy, named from part 1 of the
            ' source name plus "_ds". Referenced files are copied into it, and rewritten
            ' references point into it. For example, with source D:\Doc\report.vf5, destination
            ' E:\Out, and parts 0, 1 and 2 giving report.vf5, report and D:\Doc, the copy is
            ' E:\Out\report.vf5 and cartellaDS is E:\Out\report_ds.
            cartellaDS = statoDistribuzione.disCartella & "\" & ClassMain.ScorporaFilePercorso(statoDistribuzione.disFile, 1) & "_ds"
            ' cartellaDSCOPIA is the equivalent _ds folder beside the source document
            ' (D:\Doc\report_ds in the example above). It is used only as an argument to
            ' ClassMain.ComponiLinkReale when each reference is resolved.
            cartellaDSCOPIA = ClassMain.ScorporaFilePercorso(statoDistribuzione.disFile, 2) & "\" & ClassMain.ScorporaFilePercorso(statoDistribuzione.disFile, 1) & "_ds"

            ' A fresh list for each run, so deduplication never reuses a copy from an earlier run;
            ' it must exist before the first DistribuisciFile call below.
            Me.ListaFiles = New ArrayList

            'verifico conseguenti
            '1): se si è verificato un errore lo visualizzo
            '2): se è stato annullato il processo lo visualizzo
            '3): se va tutto bene
            If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                Return risultato
            Else
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                ' DoEvents here and at each later checkpoint repaints the bar and lets a click on
                ' the cancel button set the flag that the next checkpoint reads.
                System.Windows.Forms.Application.DoEvents()

                'carico dati modulo salvataggio
                ScriviLog("Analisi Documento")
                ' Reads the DatiModulo record of the source file, not the copy. An unreadable
                ' file, a missing record or a read error all leave tipo empty, which the test
                ' below reports as an invalid file.
                Dim moduliSalvataggio As ClassMain.StrModuliSalvataggio = CaricaDatiModuloSalvataggio(statoDistribuzione.disFile)

                'verifico se i moduli salvataggio sono validi
                If (moduliSalvataggio.tipo <> "MODULOSALVATAGGIO") Then risultato = "Si è verificato un errore durante il processo, il file selezionato non è un file valido per la distribuzione"

                'verifico conseguenti
                '1): se si è verificato un errore lo visualizzo
                '2): se è stato annullato il processo lo visualizzo
                '3): se va tutto bene
                If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                    Return risultato
                Else
                    ' The next check requires the file to match this application's software name,
                    ' save-schema number and language; VerificaCorrispondenzaSoftwareLinguaSchema
                    ' returns 1 only when all three agree.
                    ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                    System.Windows.Forms.Application.DoEvents()

                    '** Verifico che software, lingua e schema siano corrispondenti
                    If (VerificaCorrispondenzaSoftwareLinguaSchema(moduliSalvataggio.software, moduliSalvataggio.schema, moduliSalvataggio.lingua) <> 1) Then risultato = "Si è verificato un errore durante il processo, il file selezionato non è un file compatibile con questa versione del software"

                    'verifico conseguenti
                    '1): se si è verificato un errore lo visualizzo
                    '2): se è stato annullato il processo lo visualizzo
                    '3): se va tutto bene
                    If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                        Return risultato
                    Else
                        ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                        System.Windows.Forms.Application.DoEvents()

                        '** Copio il file documento nella cartella di destinazione della distribuzione
                        System.IO.File.Copy(statoDistribuzione.disFile, distribuzionefiledestinazione, True)
                        ' The copy would overwrite, but ControlloElementiDistribuzione has already
                        ' refused a destination that holds the file. The Exists test turns a
                        ' missing result into a message, while an exception from the copy goes to
                        ' the outer Catch.
                        If Not System.IO.File.Exists(distribuzionefiledestinazione) Then risultato = "Si è verificato un errore durante il processo, non è stato possibile creare il file per la distribuzione nella cartella di destinazione"

                        'verifico conseguenti
                        '1): se si è verificato un errore lo visualizzo
                        '2): se è stato annullato il processo lo visualizzo
                        '3): se va tutto bene
                        If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                            Return risultato
                        Else
                            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                            System.Windows.Forms.Application.DoEvents()

                            ' Creo cartella _ds
                            System.IO.Directory.CreateDirectory(cartellaDS)
                            ' CreateDirectory also succeeds when the folder already exists; the
                            ' validation step has already refused a destination that holds one.
                            If Not System.IO.Directory.Exists(cartellaDS) Then risultato = "Si è verificato un errore durante il processo, non è stato possibile creare la cartella _ds nella cartella di destinazione"

                            'verifico conseguenti
                            '1): se si è verificato un errore lo visualizzo
                            '2): se è stato annullato il processo lo visualizzo
                            '3): se va tutto bene
                            If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                                Return risultato
                            Else
                                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                                System.Windows.Forms.Application.DoEvents()

                                '*** Carico dati componenti documento
                                ScriviLog("Caricamento Dati Files")
                                ' The data layer is pointed at the copy, not the source, so every
                                ' reference rewritten below changes only the distributed document.
                                ' The connection string is passed through ClassMain.ImpostaCnnDB
                                ' like the one in CaricaDatiModuloSalvataggio.
                                Dim strc As New ComponentSalvataggioDataLayer
                                'imposto stringa connessione
                                strc.cnnSalvataggio.ConnectionString = ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & distribuzionefiledestinazione & ";Jet OLEDB:Database Password=;")
                                'carica record
                                strc.daCopertine.Fill(strc.dsSalvataggio.Copertine)
                                ' All eight tables are loaded before any referenced file is
                                ' copied, so a load error ends the run in the outer Catch with
                                ' only the document copy and the empty _ds folder created.
                                strc.daIntestazioni.Fill(strc.dsSalvataggio.Intestazioni)
                                strc.daArImmagini.Fill(strc.dsSalvataggio.ArImmagini)
                                strc.daFtImmagini.Fill(strc.dsSalvataggio.FtImmagini)
                                strc.daDocumentiAllegati.Fill(strc.dsSalvataggio.DocumentiAllegati)
                                strc.daMisRischio.Fill(strc.dsSalvataggio.MisRischio)
                                strc.daArCriticita.Fill(strc.dsSalvataggio.ArCriticita)
                                strc.daPittogrammi.Fill(strc.dsSalvataggio.Pittogrammi)

                                'verifico conseguenti
                                '1): se si è verificato un errore lo visualizzo
                                '2): se è stato annullato il processo lo visualizzo
                                '3): se va tutto bene
                                If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                                    Return risultato
                                Else
                                    ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                                    System.Windows.Forms.Application.DoEvents()

                                    '*** Distribuisco documenti agganciati
                                    ScriviLog("Copia Files")
                                    '*** Distribuizione Componenti

                                    '** Copertina
                                    Dim copertina As XSalvataggio.CopertineRow = strc.dsSalvataggio.Copertine.FindBycopCodice("copertina")
                                    ' The cover is a single row keyed "copertina". The typed
                                    ' FindBy method returns Nothing when no such row exists, and
                                    ' the whole cover step is then skipped.
                                    If Not copertina Is Nothing Then

                                        '** Copertina - Immagine principale
                                        If copertina.copFile <> "" Then
                                            ' Each reference gets a fresh StrFilesDistribuzione
                                            ' with every field reset. DistribuisciFile reads
                                            ' fdFileOrigine and fdPercorsoOrigine and fills the
                                            ' other fields back through its ByRef parameter. The
                                            ' cover keeps the file name and its folder in separate
                                            ' fields, so they are passed as they stand.
                                            Dim ElencoFile As ClassMain.StrFilesDistribuzione
                                            ElencoFile.fdFileOrigine = copertina.copFile
                                            ElencoFile.fdPercorsoOrigine = copertina.copPercorso
                                            ElencoFile.fdFileCopiato = False
                                            ElencoFile.fdFileDestinazione = ""
                                            ElencoFile.fdFileOrigineEsiste = False
                                            ElencoFile.fdPercorsoDestinazione = ""
                                            ElencoFile.fdPercorsoOrigineReale = ""
                                            DistribuisciFile(ElencoFile, cartellaDSCOPIA, cartellaDS)
                                            ' The stored name becomes the name actually used in
                                            ' cartellaDS, which differs from the original when
                                            ' CalcolaNomeFileSuccessivoValido added a counter. If
                                            ' the source was not found or the copy failed,
                                            ' fdFileDestinazione is still empty and this field
                                            ' becomes empty too.
                                            copertina.copFile = ElencoFile.fdFileDestinazione
                                            If statoDistribuzione.disRimuoviPercorsiOriginali Then
                                                ' With the option off, copPercorso keeps the
                                                ' original folder while copFile already holds the
                                                ' new name.
                                                copertina.copPercorso = ""
                                            End If
                                        End If

                                        '** Copertina - Immagine Allegato 3
                                        If copertina.immZoneFile <> "" Then
                                            Dim ElencoFile As ClassMain.StrFilesDistribuzione
                                            ' immZoneFile holds a full path, so it is split into
                                            ' name (part 0) and folder (part 2) before being
                                            ' handed to DistribuisciFile.
                                            ElencoFile.fdFileOrigine = ClassMain.ScorporaFilePercorso(copertina.immZoneFile, 0)
                                            ElencoFile.fdPercorsoOrigine = ClassMain.ScorporaFilePercorso(copertina.immZoneFile, 2)
                                            ElencoFile.fdFileCopiato = False
                                            ElencoFile.fdFileDestinazione = ""
                                            ElencoFile.fdFileOrigineEsiste = False
                                            ElencoFile.fdPercorsoDestinazione = ""
                                            ElencoFile.fdPercorsoOrigineReale = ""
                                            DistribuisciFile(ElencoFile, cartellaDSCOPIA, cartellaDS)
                                            If statoDistribuzione.disRimuoviPercorsiOriginali Then
                                                ' Full-path fields are rewritten only when original
                                                ' paths are to be removed. They then point into
                                                ' cartellaDS, using the destination file name. Otherwise
                                                ' they keep the source path.
                                                copertina.immZoneFile = cartellaDS & "\" & ElencoFile.fdFileDestinazione
                                            End If
                                        End If
                                    End If

                                    ' verifico conseguenti
                                    '1): se si è verificato un errore lo visualizzo
                                    '2): se è stato annullato il processo lo visualizzo
                                    '3): se va tutto bene
                                    If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                                        Return risultato
                                    Else
                                        ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                                        System.Windows.Forms.Application.DoEvents()

                                        '** Pittogrammi
                                        For codicerecord As Int32 = 0 To strc.dsSalvataggio.Pittogrammi.Count - 1
                                            ' Each pictogram row's ptlink is a full path and is
                                            ' handled like immZoneFile; rows with an empty link
                                            ' are skipped. Rewritten links stay in the loaded rows
                                            ' until the Update calls at the end.
                                            If strc.dsSalvataggio.Pittogrammi(codicerecord).ptlink <> "" Then
                                                Dim ElencoFile As ClassMain.StrFilesDistribuzione
                                                ElencoFile.fdFileOrigine = ClassMain.ScorporaFilePercorso(strc.dsSalvataggio.Pittogrammi(codicerecord).ptlink, 0)
                                                ElencoFile.fdPercorsoOrigine = ClassMain.ScorporaFilePercorso(strc.dsSalvataggio.Pittogrammi(codicerecord).ptlink, 2)
                                                ElencoFile.fdFileCopiato = False
                                                ElencoFile.fdFileDestinazione = ""
                                                ElencoFile.fdFileOrigineEsiste = False
                                                ElencoFile.fdPercorsoDestinazione = ""
                                                ElencoFile.fdPercorsoOrigineReale = ""
                                                DistribuisciFile(ElencoFile, cartellaDSCOPIA, cartellaDS)
                                                If statoDistribuzione.disRimuoviPercorsiOriginali Then
                                                    strc.dsSalvataggio.Pittogrammi(codicerecord).ptlink = cartellaDS & "\" & ElencoFile.fdFileDestinazione
                                                End If
                                            End If
                                        Next

                                        ' verifico conseguenti
                                        '1): se si è verificato un errore lo visualizzo
                                        '2): se è stato annullato il processo lo visualizzo
                                        '3): se va tutto bene
                                        If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                                            Return risultato
                                        Else
                                            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                                            System.Windows.Forms.Application.DoEvents()

                                            '** Attività Cardine
                                            For codicerecord As Int32 = 0 To strc.dsSalvataggio.ArCriticita.Count - 1
                                                '** Attività Cardine - Immagine 1
                                                If strc.dsSalvataggio.ArCriticita(codicerecord).arcRid1Imm <> "" Then
                                                    ' Each ArCriticita row can reference up to three
                                                    ' full-path pictures (arcRid1Imm to arcRid3Imm).
                                                    ' Each one is copied and rewritten on its own, and
                                                    ' then the pictogram list in arcPitt is processed.
                                                    Dim ElencoFile As ClassMain.StrFilesDistribuzione
                                                    ElencoFile.fdFileOrigine = ClassMain.ScorporaFilePercorso(strc.dsSalvataggio.ArCriticita(codicerecord).arcRid1Imm, 0)
                                                    ElencoFile.fdPercorsoOrigine = ClassMain.ScorporaFilePercorso(strc.dsSalvataggio.ArCriticita(codicerecord).arcRid1Imm, 2)
                                                    ElencoFile.fdFileCopiato = False
                                                    ElencoFile.fdFileDestinazione = ""
                                                    ElencoFile.fdFileOrigineEsiste = False
                                                    ElencoFile.fdPercorsoDestinazione = ""
                                                    ElencoFile.fdPercorsoOrigineReale = ""
                                                    DistribuisciFile(ElencoFile, cartellaDSCOPIA, cartellaDS)
                                                    If statoDistribuzione.disRimuoviPercorsiOriginali Then
                                                        strc.dsSalvataggio.ArCriticita(codicerecord).arcRid1Imm = cartellaDS & "\" & ElencoFile.fdFileDestinazione
                                                    End If
                                                End If
                                                '** Attività Cardine - Immagine 2
                                                If strc.dsSalvataggio.ArCriticita(codicerecord).arcRid2Imm <> "" Then
                                                    Dim ElencoFile As ClassMain.StrFilesDistribuzione
                                                    ElencoFile.fdFileOrigine = ClassMain.ScorporaFilePercorso(strc.dsSalvataggio.ArCriticita(codicerecord).arcRid2Imm, 0)
                                                    ElencoFile.fdPercorsoOrigine = ClassMain.ScorporaFilePercorso(strc.dsSalvataggio.ArCriticita(codicerecord).arcRid2Imm, 2)
                                                    ElencoFile.fdFileCopiato = False
                                                    ElencoFile.fdFileDestinazione = ""
                                                    ElencoFile.fdFileOrigineEsiste = False
                                                    ElencoFile.fdPercorsoDestinazione = ""
                                                    ElencoFile.fdPercorsoOrigineReale = ""
                                                    DistribuisciFile(ElencoFile, cartellaDSCOPIA, cartellaDS)
                                                    If statoDistribuzione.disRimuoviPercorsiOriginali Then
                                                        strc.dsSalvataggio.ArCriticita(codicerecord).arcRid2Imm = cartellaDS & "\" & ElencoFile.fdFileDestinazione
                                                    End If
                                                End If
                                                '** Attività Cardine - Immagine 3
                                                If strc.dsSalvataggio.ArCriticita(codicerecord).arcRid3Imm <> "" Then
                                                    Dim ElencoFile As ClassMain.StrFilesDistribuzione
                                                    ElencoFile.fdFileOrigine = ClassMain.ScorporaFilePercorso(strc.dsSalvataggio.ArCriticita(codicerecord).arcRid3Imm, 0)
                                                    ElencoFile.fdPercorsoOrigine = ClassMain.ScorporaFilePercorso(strc.dsSalvataggio.ArCriticita(codicerecord).arcRid3Imm, 2)
                                                    ElencoFile.fdFileCopiato = False
                                                    ElencoFile.fdFileDestinazione = ""
                                                    ElencoFile.fdFileOrigineEsiste = False
                                                    ElencoFile.fdPercorsoDestinazione = ""
                                                    ElencoFile.fdPercorsoOrigineReale = ""
                                                    DistribuisciFile(ElencoFile, cartellaDSCOPIA, cartellaDS)
                                                    If statoDistribuzione.disRimuoviPercorsiOriginali Then
                                                        strc.dsSalvataggio.ArCriticita(codicerecord).arcRid3Imm = cartellaDS & "\" & ElencoFile.fdFileDestinazione
                                                    End If
                                                End If
                                                '** Attività Cardine - Pittogrammi
                                                If strc.dsSalvataggio.ArCriticita(codicerecord).arcPitt <> "" Then
                                                    ' arcPitt holds entries of the form "label #
                                                    ' fullpath" separated by a space, CR and LF, which
                                                    ' is the same format this loop writes back below.
                                                    Dim pittogrammi As String = strc.dsSalvataggio.ArCriticita(codicerecord).arcPitt
                                                    ' The Mid offsets depend on that separator:
                                                    ' posizione - 2 drops the space before CR, and
                                                    ' posizione + 2 skips CR and LF. Example: in "A #
                                                    ' C:\x\p.png " followed by CR LF and "B #
                                                    ' C:\y\q.png", CR is at 16, so the first entry is
                                                    ' Mid(1, 14) = "A # C:\x\p.png" and the remainder
                                                    ' starts at 18 with "B # C:\y\q.png".
                                                    Dim posizione As Int32 = InStr(pittogrammi, Chr(13), CompareMethod.Binary)
                                                    ' With no CR, posizione is set to Len + 2. Mid(...,
                                                    ' 1, posizione - 2) then takes the whole string, the
                                                    ' remainder Mid(..., Len + 4) is empty, and the loop
                                                    ' handles that single entry and stops.
                                                    If posizione = 0 Then posizione = Len(pittogrammi) + 2
                                                    Dim pittogrammistringa As String = pittogrammi
                                                    Dim pittogrammipathaggiornato As String = ""
                                                    While posizione <> 0
                                                        Dim suddivisioneuno As String = Mid(pittogrammistringa, 1, posizione - 2)
                                                        pittogrammistringa = Mid(pittogrammistringa, posizione + 2, Len(pittogrammistringa))
                                                        Dim posizionediv As Integer = InStr(suddivisioneuno, "#", CompareMethod.Binary)
                                                        ' posizionediv - 2 drops the space before "#", and
                                                        ' posizionediv + 2 skips "# ". For "A # C:\x\p.png",
                                                        ' "#" is at 3, so the label is "A" and the path is
                                                        ' "C:\x\p.png". An entry without "#" gives Mid a
                                                        ' negative length, which throws and ends the run in
                                                        ' the outer Catch.
                                                        Dim pittogrammianalisi As String = Mid(suddivisioneuno, 1, posizionediv - 2)
                                                        Dim pittogrammifilecompletopath As String = Mid(suddivisioneuno, posizionediv + 2, Len(suddivisioneuno))
                                                        Dim pittogrammifile As String
                                                        Dim pittogrammipath As String
                                                        pittogrammifile = ClassMain.ScorporaFilePercorso(pittogrammifilecompletopath, 0)
                                                        pittogrammipath = ClassMain.ScorporaFilePercorso(pittogrammifilecompletopath, 2)
                                                        Dim ElencoFile As ClassMain.StrFilesDistribuzione
                                                        ElencoFile.fdFileOrigine = pittogrammifile
                                                        ElencoFile.fdPercorsoOrigine = pittogrammipath
                                                        ElencoFile.fdFileCopiato = False
                                                        ElencoFile.fdFileDestinazione = ""
                                                        ElencoFile.fdFileOrigineEsiste = False
                                                        ElencoFile.fdPercorsoDestinazione = ""
                                                        ElencoFile.fdPercorsoOrigineReale = ""
                                                        DistribuisciFile(ElencoFile, cartellaDSCOPIA, cartellaDS)
                                                        If statoDistribuzione.disRimuoviPercorsiOriginali Then
                                                            ' The rebuilt string uses the same " " + NewLine
                                                            ' separator and " # " around each label, so it can
                                                            ' be parsed again by this loop. It is written back
                                                            ' after every entry, so after the loop it holds
                                                            ' every entry.
                                                            If pittogrammipathaggiornato = "" Then
                                                                pittogrammipathaggiornato = pittogrammianalisi & " # " & cartellaDS & "\" & ElencoFile.fdFileDestinazione
                                                            Else
                                                                pittogrammipathaggiornato = pittogrammipathaggiornato & " " & Environment.NewLine & pittogrammianalisi & " # " & cartellaDS & "\" & ElencoFile.fdFileDestinazione
                                                            End If
                                                            strc.dsSalvataggio.ArCriticita(codicerecord).arcPitt = pittogrammipathaggiornato
                                                        End If
                                                        ' Looks for the next separator in the remaining
                                                        ' text. If none is found but text remains, that text
                                                        ' is the last entry and is handled right here;
                                                        ' posizione stays 0 and the While ends. If a
                                                        ' separator is found, the next entry is handled at
                                                        ' the top of the loop.
                                                        posizione = InStr(pittogrammistringa, Chr(13), CompareMethod.Binary)
                                                        If posizione = 0 And pittogrammistringa <> "" Then
                                                            suddivisioneuno = pittogrammistringa
                                                            posizionediv = InStr(suddivisioneuno, "#", CompareMethod.Binary)
                                                            pittogrammianalisi = Mid(suddivisioneuno, 1, posizionediv - 2)
                                                            pittogrammifilecompletopath = Mid(suddivisioneuno, posizionediv + 2, Len(suddivisioneuno))
                                                            pittogrammifile = ClassMain.ScorporaFilePercorso(pittogrammifilecompletopath, 0)
                                                            pittogrammipath = ClassMain.ScorporaFilePercorso(pittogrammifilecompletopath, 2)
                                                            ' ElencoFile is reused, so every field is set again
                                                            ' exactly as for a fresh entry before
                                                            ' DistribuisciFile runs.
                                                            ElencoFile.fdFileOrigine = pittogrammifile
                                                            ElencoFile.fdPercorsoOrigine = pittogrammipath
                                                            ElencoFile.fdFileCopiato = False
                                                            ElencoFile.fdFileDestinazione = ""
                                                            ElencoFile.fdFileOrigineEsiste = False
                                                            ElencoFile.fdPercorsoDestinazione = ""
                                                            ElencoFile.fdPercorsoOrigineReale = ""
                                                            DistribuisciFile(ElencoFile, cartellaDSCOPIA, cartellaDS)
                                                            If statoDistribuzione.disRimuoviPercorsiOriginali Then
                                                                If pittogrammipathaggiornato = "" Then
                                                                    pittogrammipathaggiornato = pittogrammianalisi & " # " & cartellaDS & "\" & ElencoFile.fdFileDestinazione
                                                                Else
                                                                    pittogrammipathaggiornato = pittogrammipathaggiornato & " " & Environment.NewLine & pittogrammianalisi & " # " & cartellaDS & "\" & ElencoFile.fdFileDestinazione
                                                                End If
                                                                strc.dsSalvataggio.ArCriticita(codicerecord).arcPitt = pittogrammipathaggiornato
                                                            End If
                                                        End If
                                                    End While
                                                End If

                                            Next

                                            ' verifico conseguenti
                                            '1): se si è verificato un errore lo visualizzo
                                            '2): se è stato annullato il processo lo visualizzo
                                            '3): se va tutto bene
                                            If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                                                Return risultato
                                            Else
                                                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                                                System.Windows.Forms.Application.DoEvents()

                                                '** Intestazione
                                                Dim intestazione As XSalvataggio.IntestazioniRow = strc.dsSalvataggio.Intestazioni.FindByintCodice("intestazione")
                                                ' The header is a single row keyed "intestazione"
                                                ' and uses the same split name/folder handling as
                                                ' the cover image.
                                                If Not intestazione Is Nothing Then
                                                    'file
                                                    If intestazione.intFile <> "" Then
                                                        Dim ElencoFile As ClassMain.StrFilesDistribuzione
                                                        ElencoFile.fdFileOrigine = intestazione.intFile
                                                        ElencoFile.fdPercorsoOrigine = intestazione.intPercorso
                                                        ElencoFile.fdFileCopiato = False
                                                        ElencoFile.fdFileDestinazione = ""
                                                        ElencoFile.fdFileOrigineEsiste = False
                                                        ElencoFile.fdPercorsoDestinazione = ""
                                                        ElencoFile.fdPercorsoOrigineReale = ""
                                                        DistribuisciFile(ElencoFile, cartellaDSCOPIA, cartellaDS)
                                                        intestazione.intFile = ElencoFile.fdFileDestinazione
                                                        If statoDistribuzione.disRimuoviPercorsiOriginali Then
                                                            intestazione.intPercorso = ""
                                                        End If
                                                    End If
                                                End If

                                                ' verifico conseguenti
                                                '1): se si è verificato un errore lo visualizzo
                                                '2): se è stato annullato il processo lo visualizzo
                                                '3): se va tutto bene
                                                If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                                                    Return risultato
                                                Else
                                                    ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                                                    System.Windows.Forms.Application.DoEvents()

                                                    '** Allegato 1 - Immagini principale
                                                    For codicerecord As Int32 = 0 To strc.dsSalvataggio.ArImmagini.Count - 1
                                                        ' Allegato 1 and the two tables after it store the
                                                        ' name and folder separately, like the cover: the
                                                        ' name always becomes the copied name, and the
                                                        ' folder is cleared only when the option is on.
                                                        If strc.dsSalvataggio.ArImmagini(codicerecord).ariFile <> "" Then
                                                            Dim ElencoFile As ClassMain.StrFilesDistribuzione
                                                            ElencoFile.fdFileOrigine = strc.dsSalvataggio.ArImmagini(codicerecord).ariFile
                                                            ElencoFile.fdPercorsoOrigine = strc.dsSalvataggio.ArImmagini(codicerecord).ariPercorso
                                                            ElencoFile.fdFileCopiato = False
                                                            ElencoFile.fdFileDestinazione = ""
                                                            ElencoFile.fdFileOrigineEsiste = False
                                                            ElencoFile.fdPercorsoDestinazione = ""
                                                            ElencoFile.fdPercorsoOrigineReale = ""
                                                            DistribuisciFile(ElencoFile, cartellaDSCOPIA, cartellaDS)
                                                            strc.dsSalvataggio.ArImmagini(codicerecord).ariFile = ElencoFile.fdFileDestinazione
                                                            If statoDistribuzione.disRimuoviPercorsiOriginali Then
                                                                strc.dsSalvataggio.ArImmagini(codicerecord).ariPercorso = ""
                                                            End If
                                                        End If
                                                    Next

                                                    ' verifico conseguenti
                                                    '1): se si è verificato un errore lo visualizzo
                                                    '2): se è stato annullato il processo lo visualizzo
                                                    '3): se va tutto bene
                                                    If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                                                        Return risultato
                                                    Else
                                                        ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                                                        System.Windows.Forms.Application.DoEvents()

                                                        '** Allegato 2 - Immagini Schede
                                                        For codicerecord As Int32 = 0 To strc.dsSalvataggio.FtImmagini.Count - 1
                                                            If strc.dsSalvataggio.FtImmagini(codicerecord).ftiFile <> "" Then
                                                                Dim ElencoFile As ClassMain.StrFilesDistribuzione
                                                                ElencoFile.fdFileOrigine = strc.dsSalvataggio.FtImmagini(codicerecord).ftiFile
                                                                ElencoFile.fdPercorsoOrigine = strc.dsSalvataggio.FtImmagini(codicerecord).ftiPercorso
                                                                ElencoFile.fdFileCopiato = False
                                                                ElencoFile.fdFileDestinazione = ""
                                                                ElencoFile.fdFileOrigineEsiste = False
                                                                ElencoFile.fdPercorsoDestinazione = ""
                                                                ElencoFile.fdPercorsoOrigineReale = ""
                                                                DistribuisciFile(ElencoFile, cartellaDSCOPIA, cartellaDS)
                                                                strc.dsSalvataggio.FtImmagini(codicerecord).ftiFile = ElencoFile.fdFileDestinazione
                                                                If statoDistribuzione.disRimuoviPercorsiOriginali Then
                                                                    strc.dsSalvataggio.FtImmagini(codicerecord).ftiPercorso = ""
                                                                End If
                                                            End If
                                                        Next

                                                        ' verifico conseguenti
                                                        '1): se si è verificato un errore lo visualizzo
                                                        '2): se è stato annullato il processo lo visualizzo
                                                        '3): se va tutto bene
                                                        If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                                                            Return risultato
                                                        Else
                                                            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                                                            System.Windows.Forms.Application.DoEvents()

                                                            '** Allegato 3 - Documenti Allegati
                                                            For codicerecord As Int32 = 0 To strc.dsSalvataggio.DocumentiAllegati.Count - 1
                                                                ' Attached documents go into the same cartellaDS as
                                                                ' the pictures, so a document and a picture that
                                                                ' share a name are kept apart by the counter suffix
                                                                ' from CalcolaNomeFileSuccessivoValido.
                                                                If strc.dsSalvataggio.DocumentiAllegati(codicerecord).dalFile <> "" Then
                                                                    Dim ElencoFile As ClassMain.StrFilesDistribuzione
                                                                    ElencoFile.fdFileOrigine = strc.dsSalvataggio.DocumentiAllegati(codicerecord).dalFile
                                                                    ElencoFile.fdPercorsoOrigine = strc.dsSalvataggio.DocumentiAllegati(codicerecord).dalPercorso
                                                                    ElencoFile.fdFileCopiato = False
                                                                    ElencoFile.fdFileDestinazione = ""
                                                                    ElencoFile.fdFileOrigineEsiste = False
                                                                    ElencoFile.fdPercorsoDestinazione = ""
                                                                    ElencoFile.fdPercorsoOrigineReale = ""
                                                                    DistribuisciFile(ElencoFile, cartellaDSCOPIA, cartellaDS)
                                                                    strc.dsSalvataggio.DocumentiAllegati(codicerecord).dalFile = ElencoFile.fdFileDestinazione
                                                                    If statoDistribuzione.disRimuoviPercorsiOriginali Then
                                                                        strc.dsSalvataggio.DocumentiAllegati(codicerecord).dalPercorso = ""
                                                                    End If
                                                                End If
                                                            Next

                                                            ' verifico conseguenti
                                                            '1): se si è verificato un errore lo visualizzo
                                                            '2): se è stato annullato il processo lo visualizzo
                                                            '3): se va tutto bene
                                                            If risultato <> "" Or statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata Then
                                                                ' Last checkpoint: a cancellation here skips the
                                                                ' save, so the files copied into cartellaDS stay
                                                                ' there while the copy's references remain
                                                                ' unchanged.
                                                                Return risultato
                                                            Else

                                                                ' No progress increment here; the twelve earlier
                                                                ' steps have already brought the bar to its Maximum.
                                                                System.Windows.Forms.Application.DoEvents()

                                                                '*** Salvataggio Dati Componenti Documento
                                                                ScriviLog("Salvataggio Dati Files")
                                                                '*** Salvataggio cartella componenti
                                                                strc.daCopertine.Update(strc.dsSalvataggio.Copertine)
                                                                ' Each adapter Update writes the changed rows back
                                                                ' to the copied document through the adapter's own
                                                                ' commands, so only records whose references were
                                                                ' rewritten reach the file.
                                                                strc.daIntestazioni.Update(strc.dsSalvataggio.Intestazioni)
                                                                strc.daArImmagini.Update(strc.dsSalvataggio.ArImmagini)
                                                                strc.daFtImmagini.Update(strc.dsSalvataggio.FtImmagini)
                                                                strc.daDocumentiAllegati.Update(strc.dsSalvataggio.DocumentiAllegati)
                                                                strc.daPittogrammi.Update(strc.dsSalvataggio.Pittogrammi)
                                                                strc.daArCriticita.Update(strc.dsSalvataggio.ArCriticita)
                                                                strc.daMisRischio.Update(strc.dsSalvataggio.MisRischio)

                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception in the steps above, including a failed document copy, a data load
            ' error or a malformed arcPitt entry, becomes this one generic message, and the
            ' specific error is not logged. Anything created before the failure stays on disk.
            risultato = "Si è verificato un errore non previsto durante il processo di distribuzione"
        End Try

        Return risultato

    End Function
    ''' <summary>
    ''' Resolves one reference, copies the file into cartellaDsDestinazione under a free name, and
    ''' reports back through the ByRef structure; callers read fdFileDestinazione. Failures are
    ''' logged and swallowed, so one bad reference never ends the run; it only leaves
    ''' fdFileDestinazione empty.
    ''' </summary>
    Private Sub DistribuisciFile(ByRef eleFile As ClassMain.StrFilesDistribuzione, ByVal cartellaDsOrigine As String, ByVal cartellaDsDestinazione As String)
        Try
            ' compongo percorso reale
            eleFile.fdPercorsoOrigineReale = ClassMain.ComponiLinkReale(eleFile.fdFileOrigine, eleFile.fdPercorsoOrigine, cartellaDsOrigine)
            ' se file esiste
            If eleFile.fdPercorsoOrigineReale <> "" Then
                'imposto esiste file a vero
                eleFile.fdFileOrigineEsiste = True
                'file già copiato
                Dim flagfilegiàcopiato As Boolean = False
                'verifico se file era già stato copiato
                For i As Int32 = 0 To Me.ListaFiles.Count - 1
                    ' The duplicate search compares the original folder and name strings exactly
                    ' as stored in the document, not the resolved path. On a match the listed
                    ' entry replaces eleFile, so the caller gets the name of the first copy and
                    ' nothing is copied again.
                    Dim ElencoFile As ClassMain.StrFilesDistribuzione
                    ElencoFile = Me.ListaFiles.Item(i)
                    If ElencoFile.fdPercorsoOrigine = eleFile.fdPercorsoOrigine And ElencoFile.fdFileOrigine = eleFile.fdFileOrigine Then
                        eleFile = ElencoFile
                        flagfilegiàcopiato = True
                        Exit For
                    End If
                Next
                'se file non era stato copiato, lo copio
                If Not flagfilegiàcopiato Then
                    ' verifico e calcolo nome file effettivo (successivo)
                    Dim nomeeffettivodelfile As String = CalcolaNomeFileSuccessivoValido(eleFile.fdFileOrigine, cartellaDsDestinazione)
                    ' copio file
                    System.IO.File.Copy(eleFile.fdPercorsoOrigineReale, cartellaDsDestinazione & "\" & nomeeffettivodelfile, True)
                    'comunico in log nel caso in cui il nome del file debba essere cambiato.
                    If nomeeffettivodelfile <> eleFile.fdFileOrigine Then
                        ' Renamed files are logged with their original location so the new name
                        ' can be matched to its source; an empty original folder logs the name
                        ' alone.
                        Dim strDaScrivereLog As String = ""
                        If eleFile.fdPercorsoOrigine <> "" Then
                            strDaScrivereLog = eleFile.fdPercorsoOrigine & "\" & eleFile.fdFileOrigine
                        Else
                            strDaScrivereLog = eleFile.fdFileOrigine
                        End If
                        ScriviLog("File " & strDaScrivereLog & " rinominato in " & nomeeffettivodelfile)
                    End If
                    'imposto nome file destinazione
                    eleFile.fdFileCopiato = True
                    ' The destination fields are filled and the entry is listed only after a
                    ' successful copy, so a reference whose copy failed is attempted again if it
                    ' appears later.
                    eleFile.fdFileDestinazione = nomeeffettivodelfile
                    eleFile.fdPercorsoDestinazione = cartellaDsDestinazione
                    'aggiorno lista files
                    Me.ListaFiles.Add(eleFile)
                End If
            Else
                ' An empty resolved path is treated as "source not found". The reference is logged
                ' and keeps an empty destination name.
                Dim stringadalog As String = ""
                If eleFile.fdPercorsoOrigine <> "" Then
                    stringadalog = eleFile.fdPercorsoOrigine & "\" & eleFile.fdFileOrigine
                Else
                    stringadalog = eleFile.fdFileOrigine
                End If
                ScriviLog("File " & stringadalog & " non trovato")
            End If
        Catch ex As Exception
            ' Any exception, such as a copy to an invalid name, is logged with the original
            ' reference and swallowed; eleFile keeps whatever fields were set before the failure.
            Dim stringadalog As String = ""
            If eleFile.fdPercorsoOrigine <> "" Then
                stringadalog = eleFile.fdPercorsoOrigine & "\" & eleFile.fdFileOrigine
            Else
                stringadalog = eleFile.fdFileOrigine
            End If
            ScriviLog("Errore inatteso nella distribuzione del file " & stringadalog)
        End Try
    End Sub
    ''' <summary>
    ''' Returns nomeFile unchanged when no file of that name exists in the destination. Otherwise it
    ''' builds names from part 1, "_", a counter from 1, and part 3, and returns the first one not
    ''' on disk; if variants _1 and _2 already exist, s reaches 3. Earlier copies of the run are
    ''' already on disk, so two different sources with the same name get different names.
    ''' </summary>
    Private Function CalcolaNomeFileSuccessivoValido(ByVal nomeFile As String, ByVal cartellaDsDestinazione As String) As String
        Dim nomeFileEffettivo As String = nomeFile

        Try
            'nomeFileEffettivo
            If System.IO.File.Exists(cartellaDsDestinazione & "\" & nomeFile) Then
                Dim nomeFileDestinazione As String
                Dim s As Int32 = 0
                ' The loop has no upper limit and stops at the first free counter value.
                Do
                    s = s + 1
                    nomeFileDestinazione = cartellaDsDestinazione & "\" & ClassMain.ScorporaFilePercorso(cartellaDsDestinazione & "\" & nomeFile, 1) & "_" & s.ToString & ClassMain.ScorporaFilePercorso(cartellaDsDestinazione & "\" & nomeFile, 3)
                    If Not System.IO.File.Exists(nomeFileDestinazione) Then
                        nomeFileEffettivo = ClassMain.ScorporaFilePercorso(cartellaDsDestinazione & "\" & nomeFile, 1) & "_" & s.ToString & ClassMain.ScorporaFilePercorso(cartellaDsDestinazione & "\" & nomeFile, 3)
                        Exit Do
                    End If
                Loop
            End If
        Catch ex As Exception
            ' On an exception the empty name makes the following File.Copy target the folder path
            ' itself, which throws and is logged by DistribuisciFile's Catch.
            nomeFileEffettivo = ""
        End Try

        Return nomeFileEffettivo
    End Function

    '****************************************************************************************************************************
    '**** PROCEDURE INTERFACCIA UTENTE
    '****************************************************************************************************************************
    Private Sub StatoUIAvviaDistribuzione()
        ' Entering the running state sets the flag that blocks closing and clears the cancel flag,
        ' so an earlier click cannot stop this run. It disables every button that could navigate
        ' or start again, and starts the log and the bar empty.
        Try
            statoDistribuzione.disEsecuzioneDistribuzioneInCorso = True
            statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata = False
            btnAnnulla.Enabled = False
            btnIndietro.Enabled = False
            btnAvviaOperazione.Enabled = False
            btnAnnullaOperazione.Enabled = True
            txtLog.Text = ""
            ProgressBarOperazione.Value = 0
        Catch ex As Exception
        End Try
    End Sub
    Private Sub StatoUIFermaDistribuzione()
        ' Returns to the ready state on step 4 after an error or cancellation: Indietro and the
        ' start button work again, and clearing both flags lets the form close.
        Try
            statoDistribuzione.disEsecuzioneDistribuzioneInCorso = False
            statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata = False
            btnAnnulla.Enabled = True
            btnIndietro.Enabled = True
            btnAvviaOperazione.Enabled = True
            btnAnnullaOperazione.Enabled = False
            ProgressBarOperazione.Value = 0
        Catch ex As Exception

        End Try
    End Sub
    Private Sub StatoUIFineDistribuzione()
        ' After success only Fine stays enabled; Annulla, Indietro and the start button remain
        ' disabled, so the finished run cannot be repeated from this form.
        Try
            statoDistribuzione.disEsecuzioneDistribuzioneInCorso = False
            statoDistribuzione.disEsecuzioneDistribuzioneInCorsoAnnullata = False
            btnAnnulla.Enabled = False
            btnIndietro.Enabled = False
            btnAvviaOperazione.Enabled = False
            btnAnnullaOperazione.Enabled = False
            btnFine.Enabled = True
            ProgressBarOperazione.Value = 0
        Catch ex As Exception
        End Try
    End Sub

    '****************************************************************************************************************************
    '**** PROCEDURE DI SUPPORTO
    '****************************************************************************************************************************
    Private Function ControlloElementiDistribuzione() As String
        ' Returns every problem found, each prefixed by a line break; an empty string means the
        ' run may start. The later checks run only while no message exists, so they can assume
        ' both values are set and present on disk.
        Dim messaggiodictool As String = ""
        Try
            If statoDistribuzione.disFile = "" Then messaggiodictool = messaggiodictool & Environment.NewLine & "Si è verificato un errore durante il processo, non è stato selezionato il file da distribuire"
            If statoDistribuzione.disCartella = "" Then messaggiodictool = messaggiodictool & Environment.NewLine & "Si è verificato un errore durante il processo, non è stata selezionata la cartella di destinazione"
            If statoDistribuzione.disFile <> "" Then If Not ClassMain.FileExist(statoDistribuzione.disFile) Then messaggiodictool = messaggiodictool & Environment.NewLine & "Si è verificato un errore durante il processo, il file selezionato per la distribuzione non è stato trovato"
            If statoDistribuzione.disCartella <> "" Then If Not System.IO.Directory.Exists(statoDistribuzione.disCartella) Then messaggiodictool = messaggiodictool & Environment.NewLine & "Si è verificato un errore durante il processo, la cartella selezionata come destinazione per la distribuzione non è valida"
            If statoDistribuzione.disFile <> "" And statoDistribuzione.disCartella <> "" And messaggiodictool = "" Then
                ' Refuses the source's own _ds folder as the destination. The comparison is an
                ' exact string match against disCartella as stored by
                ' AssegnaParametriDistribuzione.
                Dim cartellads As String = ClassMain.ScorporaFilePercorso(statoDistribuzione.disFile, 2) & "\" & ClassMain.ScorporaFilePercorso(statoDistribuzione.disFile, 1) & "_ds"
                If cartellads = statoDistribuzione.disCartella Then
                    messaggiodictool = messaggiodictool & Environment.NewLine & "Si è verificato un errore durante il processo, la cartella selezionata come destinazione per la distribuzione non è valida"
                End If
            End If
            If statoDistribuzione.disFile <> "" And statoDistribuzione.disCartella <> "" And messaggiodictool = "" Then
                ' Refuses a destination that already holds a file with the document's name. This
                ' also rules out the source's own folder, because the source file is there.
                Dim filedevesiste As String = statoDistribuzione.disCartella & "\" & ClassMain.ScorporaFilePercorso(statoDistribuzione.disFile, 0)
                If ClassMain.FileExist(filedevesiste) Then
                    messaggiodictool = messaggiodictool & Environment.NewLine & "Si è verificato un errore durante il processo, il file selezionato per la distribuzione esiste già nella cartella di destinazione"
                End If
            End If
            If statoDistribuzione.disFile <> "" And statoDistribuzione.disCartella <> "" And messaggiodictool = "" Then
                ' Refuses a destination that already contains the _ds folder the run would create,
                ' so earlier files in it can never be mixed with or overwritten by the new copies.
                Dim cartellads As String = statoDistribuzione.disCartella & "\" & ClassMain.ScorporaFilePercorso(statoDistribuzione.disFile, 1) & "_ds"
                If IO.Directory.Exists(cartellads) Then
                    messaggiodictool = messaggiodictool & Environment.NewLine & "Si è verificato un errore durante il processo, nella cartella selezionata come destinazione per la distribuzione esiste già una cartella " & ClassMain.ScorporaFilePercorso(statoDistribuzione.disFile, 1) & "_ds"
                End If
            End If
        Catch ex As Exception
            ' Messages found before the exception are kept, and this one is added after them.
            messaggiodictool = messaggiodictool & Environment.NewLine & "Si è verificato un errore durante il processo, non è stato possibile verificare i parametri per la distribuzione"
        End Try
        Return messaggiodictool
    End Function
    Private Sub ScriviLog(ByVal dato As String)
        ' Appends one line to txtLog, moves the caret to the end and scrolls so the newest line is
        ' visible. DoEvents then repaints the box, which also keeps the form responsive between
        ' checkpoints during a run.
        Try
            If txtLog.Text = "" Then
                txtLog.Text = dato
            Else
                txtLog.Text = txtLog.Text & Environment.NewLine & dato
            End If
            If txtLog.TextLength <> 0 Then
                txtLog.Select(txtLog.TextLength, 1)
                txtLog.ScrollToCaret()
            End If
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception
        End Try
    End Sub
    Private Function CaricaDatiModuloSalvataggio(ByVal filesalvataggio As String) As ClassMain.StrModuliSalvataggio
        ' All fields start empty or 0, and any failure resets them to those values, so callers can
        ' test tipo alone: it is non-empty only when a matching row was read completely.
        Dim moduliSalvataggio As ClassMain.StrModuliSalvataggio
        moduliSalvataggio.lingua = ""
        moduliSalvataggio.percorsomodulosalvataggio = ""
        moduliSalvataggio.percorsodirectorydsmodulosalvataggio = ""
        moduliSalvataggio.schema = 0
        moduliSalvataggio.software = ""
        moduliSalvataggio.tipo = ""
        moduliSalvataggio.versione = 0
        Try
            ' An empty or missing path returns the empty structure without opening anything.
            If filesalvataggio <> "" And System.IO.File.Exists(filesalvataggio) Then
                'apro la connessione e recupero gli elementi
                Dim cnn As New System.Data.OleDb.OleDbConnection(ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & filesalvataggio & ";Jet OLEDB:Database Password=;Mode=Share Deny Write;"))
                'comando
                Dim sqlComm As New System.Data.OleDb.OleDbCommand
                'valorizzo
                sqlComm.Connection = cnn
                sqlComm.CommandType = CommandType.Text
                ' The query already filters on the type; if several rows match, the While below
                ' overwrites the fields each time and the last row wins.
                sqlComm.CommandText = "select * from DatiModulo where dmtipo = 'MODULOSALVATAGGIO'"
                ' dr starts as Nothing so the Finally block can tell whether ExecuteReader ran
                ' before trying to close it.
                Dim dr As System.Data.OleDb.OleDbDataReader = Nothing
                Try
                    'apro la connessione
                    sqlComm.Connection.Open()
                    'valorizzo datareader
                    dr = sqlComm.ExecuteReader()
                    While dr.Read
                        moduliSalvataggio.lingua = dr("dmLingua").ToString
                        moduliSalvataggio.percorsomodulosalvataggio = filesalvataggio
                        ' CInt accepts any numeric column width. A null throws; the catch then
                        ' resets every field and tipo ends empty, which the caller reports as an
                        ' invalid file.
                        moduliSalvataggio.schema = CInt(dr("dmSchema"))
                        moduliSalvataggio.software = dr("dmSoftware").ToString
                        moduliSalvataggio.tipo = dr("dmTipo").ToString
                        moduliSalvataggio.versione = CInt(dr("dmVersione"))
                        ' The _ds path is set only when both the name part and the folder part are
                        ' non-empty, using the same folder + name + "_ds" pattern as
                        ' cartellaDSCOPIA.
                        If ClassMain.ScorporaFilePercorso(filesalvataggio, 1) <> "" And ClassMain.ScorporaFilePercorso(filesalvataggio, 2) <> "" Then
                            moduliSalvataggio.percorsodirectorydsmodulosalvataggio = ClassMain.ScorporaFilePercorso(filesalvataggio, 2) & "\" & ClassMain.ScorporaFilePercorso(filesalvataggio, 1) & "_ds"
                        End If
                    End While
                Catch ex As Exception
                    moduliSalvataggio.lingua = ""
                    moduliSalvataggio.percorsomodulosalvataggio = ""
                    moduliSalvataggio.percorsodirectorydsmodulosalvataggio = ""
                    moduliSalvataggio.schema = 0
                    moduliSalvataggio.software = ""
                    moduliSalvataggio.tipo = ""
                    moduliSalvataggio.versione = 0
                Finally
                    ' The reader and connection are closed in Finally, so the source file is
                    ' released on success and on error, before DistribuzioneDocumento copies it.
                    If Not IsNothing(dr) Then
                        dr.Close()
                    End If
                    If sqlComm.Connection.State = ConnectionState.Open Then
                        sqlComm.Connection.Close()
                    End If
                End Try
            End If
        Catch ex As Exception
            moduliSalvataggio.lingua = ""
            moduliSalvataggio.percorsomodulosalvataggio = ""
            moduliSalvataggio.percorsodirectorydsmodulosalvataggio = ""
            moduliSalvataggio.schema = 0
            moduliSalvataggio.software = ""
            moduliSalvataggio.tipo = ""
            moduliSalvataggio.versione = 0
        End Try
        Return moduliSalvataggio
    End Function
    Private Function VerificaDisponibilitaModuloValutativoCorrispondente(ByVal versione As Int32) As Int32
        ' Returns 1 if any entry of ClassMain.Moduli has the given versione, otherwise 0. The loop
        ' does not stop at the first match, and an empty list or an error gives 0.
        Dim risultato As Int32 = 0
        Try
            If ClassMain.Moduli.Count <> 0 Then
                Dim mdl As ClassMain.StrModuliValutativi
                For codiceModulo As Int32 = 0 To ClassMain.Moduli.Count - 1
                    mdl = ClassMain.Moduli(codiceModulo)
                    If mdl.versione = versione Then
                        risultato = 1
                    End If
                Next
            End If
        Catch ex As Exception
            risultato = 0
        End Try
        Return risultato
    End Function
    Private Function VerificaCorrispondenzaSoftwareLinguaSchema(ByVal nomeSoftware As String, ByVal versioneSchemaModuliSalvataggio As Int32, ByVal linguaApplicazione As String) As Int32
        ' All three values must equal the application's preset ones. The caller passes software,
        ' schema and language in parameter order and treats anything other than 1 as a mismatch.
        Dim risultato As Int32 = 0
        Try
            If ClassMain.AppPreImpostazioni.nomeSoftware = nomeSoftware And ClassMain.AppPreImpostazioni.versioneSchemaModuliSalvataggio = versioneSchemaModuliSalvataggio And ClassMain.AppPreImpostazioni.linguaApplicazione = linguaApplicazione Then
                risultato = 1
            End If
        Catch ex As Exception
            risultato = 0
        End Try
        Return risultato
    End Function

End Class
