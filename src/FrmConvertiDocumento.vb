''' <summary>
''' Runs a three-step wizard that takes a saved document file and an output path and writes a
''' converted copy. The buttons move the step counter in statoConversione, and ControllerWizard
''' redraws the tabs and buttons from it. Entering step 3 copies both paths into that state.
''' Starting the run calls AvviaProcessoConversione, which validates the paths and calls
''' ConversioneDocumento. That method patches a working copy through CaricaTabelle and fills the
''' destination from it. All of this runs on the UI thread and calls DoEvents between steps, so the
''' cancel button and the Closing handler can act on the shared run and cancel flags while a
''' conversion is in progress.
''' </summary>
Public Class FrmConvertiDocumento

    ''' <summary>
    ''' The designer-generated InitializeComponent has to finish before the Load handler touches the
    ''' tabs, buttons and text boxes it creates.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    'Variabili d'ambiente della maschera
    Dim statoConversione As ClassMain.StrConversione
    ''' <summary>
    ''' This is a cancel request for the next close. The Closing handler reads it and clears it, so
    ''' one request affects only one close. btnAnnulla sets it to False before calling Close, so
    ''' nothing left over from an earlier request can block that close.
    ''' </summary>
    Dim flagannullachiusuraform As Boolean = False

    'Metodi Eventi della Maschera
    Private Sub FrmConvertiDocumento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This must come before ControllerWizard. It sets conSequenzaWizard to 1; without it the
        ' counter would keep its default value, the Select in ControllerWizard would not match
        ' step 1, and no tab would be shown.
        Call InizializzaConversione()
        ' Draws step 1: only the first tab is visible, Indietro and Fine are disabled, and Avanti
        ' and Annulla are enabled.
        Call ControllerWizard()
    End Sub
    ''' <summary>
    ''' Runs for every close request: Me.Close from btnAnnulla and btnFine, and the window's own
    ''' close box. Setting e.Cancel keeps the form open for that request only.
    ''' </summary>
    Private Sub FrmConvertiDocumento_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Nothing sets the flag, so this check cancels no close.
        If flagannullachiusuraform = True Then
            e.Cancel = True
            flagannullachiusuraform = False
        End If
        ' The conversion calls DoEvents between its steps, so a close request can be handled in
        ' the middle of a run. Cancelling it keeps the form, and the log, progress bar and buttons
        ' the run still writes to, in place. StatoUIFermaConversione and StatoUIFineConversione
        ' clear this flag, after which closing works again.
        If statoConversione.conEsecuzioneConversioneInCorso = True Then
            e.Cancel = True
            flagannullachiusuraform = False
        End If
    End Sub
    ''' <summary>
    ''' Leaves the wizard without converting. StatoUIAvviaConversione disables this button for the
    ''' length of a run, so this close cannot be requested while a conversion is in progress.
    ''' </summary>
    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Try
            flagannullachiusuraform = False
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Steps back one page. ControllerWizard disables this button on step 1 and disables Avanti on
    ''' step 3, which keeps conSequenzaWizard between 1 and 3. For example, from step 3 it goes to
    ''' 2, the second tab is shown and Avanti is enabled again.
    ''' </summary>
    Private Sub btnIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndietro.Click
        Try
            statoConversione.conSequenzaWizard = statoConversione.conSequenzaWizard - 1
            Call ControllerWizard()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Steps forward one page. Moving from 2 to 3 also stores the file paths and fills the summary,
    ''' because ControllerWizard does both on every entry into step 3.
    ''' </summary>
    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click
        Try
            statoConversione.conSequenzaWizard = statoConversione.conSequenzaWizard + 1
            Call ControllerWizard()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only StatoUIFineConversione enables this button, after a run that ended without error or
    ''' cancel. By then the in-progress flag is cleared, so the Closing handler lets this close
    ''' through.
    ''' </summary>
    Private Sub btnFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFine.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' A cancelled dialog returns an empty string, so cancelling also clears any path the text box
    ''' held before.
    ''' </summary>
    Private Sub btnSfogliaFileOrigine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaFileOrigine.Click
        Try
            txtFileOrigine.Text = SelezioneFileDaConvertire()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same contract as the source picker: the chosen path, or an empty string when the dialog is
    ''' cancelled or throws. The empty value then replaces the previous text.
    ''' </summary>
    Private Sub btnSfogliaFileDestinazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaFileDestinazione.Click
        Try
            txtFileDestinazione.Text = SelezioneFileSalvataggio()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' AvviaProcessoConversione catches its own failures and restores the buttons, so this outer
    ''' Catch only guards the call itself.
    ''' </summary>
    Private Sub btnAvviaOperazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvviaOperazione.Click
        Try
            Call AvviaProcessoConversione()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only raises the flag; it does not stop anything directly. The conversion sees the flag at
    ''' its next guard. Those guards sit between tables and before each comma, and the DoEvents
    ''' calls next to them are what let this click run during a conversion.
    ''' </summary>
    Private Sub btnAnnullaOperazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnullaOperazione.Click
        Try
            statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True
            ' Disabled so further clicks do nothing during this run. StatoUIAvviaConversione
            ' enables it again at the start of the next run, and the Catch re-enables it if the
            ' flag could not be set.
            btnAnnullaOperazione.Enabled = False
        Catch ex As Exception
            btnAnnullaOperazione.Enabled = True
        End Try
    End Sub


    'Metodi della Maschera
    Private Sub InizializzaConversione()
        ' Resets the shared state to step 1, with both paths empty and no run or cancel pending.
        ' Only the Load handler calls this, so moving back and forth through the wizard keeps
        ' whatever was already stored.
        Try

            statoConversione.conSequenzaWizard = 1
            statoConversione.conFileOrigine = ""
            statoConversione.conFileDestinazione = ""
            statoConversione.conEsecuzioneConversioneInCorso = False
            statoConversione.conEsecuzioneConversioneInCorsoAnnullata = False

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Redraws the wizard from conSequenzaWizard alone. It hides every tab, shows the tab at index
    ''' step minus one, and sets the navigation buttons for that step. Callers change the counter
    ''' first and then call this, so the counter is the only navigation state.
    ''' </summary>
    Private Sub ControllerWizard()
        Try
            Dim i As Integer

            ' Hiding every tab first means that, after a valid step, only that step's tab is left
            ' visible, whatever was shown before.
            For i = 0 To utcConversioneDocumento.Tabs.Count - 1
                utcConversioneDocumento.Tabs.Item(i).Visible = False
            Next

            Select Case statoConversione.conSequenzaWizard
                Case 1
                    utcConversioneDocumento.Tabs.Item(0).Visible = True
                    ' There is no earlier step, so Indietro is disabled; this is what keeps the
                    ' counter from dropping to 0.
                    btnIndietro.Enabled = False
                    btnAnnulla.Enabled = True
                    btnAvanti.Enabled = True
                    btnFine.Enabled = False
                Case 2
                    utcConversioneDocumento.Tabs.Item(1).Visible = True
                    btnIndietro.Enabled = True
                    btnAnnulla.Enabled = True
                    btnAvanti.Enabled = True
                    btnFine.Enabled = False
                Case 3
                    utcConversioneDocumento.Tabs.Item(2).Visible = True
                    btnIndietro.Enabled = True
                    btnAnnulla.Enabled = True
                    ' Step 3 is the last page, so Avanti is disabled, which keeps the counter from
                    ' reaching 4. From here the run is started with btnAvviaOperazione.
                    btnAvanti.Enabled = False
                    ' Every entry into step 3 enables Start and disables the cancel button. So
                    ' after a stopped run, going back and forward again allows a new attempt.
                    btnAvviaOperazione.Enabled = True
                    btnAnnullaOperazione.Enabled = False
                    btnFine.Enabled = False

                    ' Copies the text box values into statoConversione at this moment. The
                    ' conversion reads only the state, so an edit made on step 2 counts only after
                    ' step 3 has been entered again.
                    Call AssegnaParametriConversione()
                    ' Reads the text boxes directly, so the summary shows the same paths
                    ' AssegnaParametriConversione has just stored.
                    Call MostraInformazionidiRiepilogo()
                ' A counter outside 1 to 3 leaves every tab hidden and the buttons unchanged. The
                ' enable rules on steps 1 and 3 keep navigation from reaching such a value.
                Case Else

            End Select

        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssegnaParametriConversione()
        Try
            ' No validation happens here. Empty or missing paths are reported by
            ' ControlloElementiConversione when the run starts.
            statoConversione.conFileOrigine = txtFileOrigine.Text
            statoConversione.conFileDestinazione = txtFileDestinazione.Text

        Catch ex As Exception
        End Try
    End Sub
    Private Sub MostraInformazionidiRiepilogo()
        Try
            'Mostro le informazioni di riepilogo
            lblRiepilogo.Text = ""
            ' The two NewLines leave a blank line between the entries. The label reads 'File da
            ' Convertire: A.vf4', then a blank line, then 'File Convertito da Salvare: B.vf5'.
            lblRiepilogo.Text = lblRiepilogo.Text & "File da Convertire: " & txtFileOrigine.Text & _
                                                    System.Environment.NewLine & _
                                                    System.Environment.NewLine
            lblRiepilogo.Text = lblRiepilogo.Text & "File Convertito da Salvare: " & txtFileDestinazione.Text

        Catch ex As Exception
            ' On failure the label is left empty rather than half filled.
            lblRiepilogo.Text = ""
        End Try
    End Sub
    Private Function SelezioneFileDaConvertire() As String
        ' The result starts as the empty string, which is what the caller gets on Cancel or on any
        ' exception.
        SelezioneFileDaConvertire = ""
        Try
            Dim objdialog As New OpenFileDialog

            objdialog.Title = "File da convertire..."
            objdialog.FileName = ""
            ' Two filter entries: files with the vf4 extension first, then all files. The second
            ' entry lets a source with any extension be picked.
            objdialog.Filter = "Files vf4 (*.vf4)|*.vf4|Tutti i files (*.*)|*.*"
            objdialog.FilterIndex = 0
            objdialog.RestoreDirectory = True
            ' The dialog refuses names of files or folders that do not exist at the moment of
            ' picking. ControlloElementiConversione checks again when the run starts.
            objdialog.CheckFileExists = True
            objdialog.CheckPathExists = True
            objdialog.ValidateNames = True

            ' Only OK returns the chosen name; Cancel leaves the empty default.
            If objdialog.ShowDialog = DialogResult.OK Then
                SelezioneFileDaConvertire = objdialog.FileName
            End If

        Catch ex As Exception
            SelezioneFileDaConvertire = ""
        End Try
    End Function
    Private Function SelezioneFileSalvataggio() As String
        SelezioneFileSalvataggio = ""
        Try
            Dim objdialog As New SaveFileDialog

            objdialog.Title = "Salva file di stampa..."
            objdialog.FileName = ""
            ' vf5 files are listed first, then all files. The conversion writes to whatever name
            ' is chosen, whatever its extension.
            objdialog.Filter = "Files vf5 (*.vf5)|*.vf5|Tutti i files (*.*)|*.*"
            objdialog.FilterIndex = 0
            objdialog.RestoreDirectory = True
            ' CheckFileExists is off so that a new file name can be typed. OverwritePrompt asks
            ' for confirmation when the name already exists, since the conversion later overwrites
            ' the destination with File.Copy.
            objdialog.CheckFileExists = False
            objdialog.CheckPathExists = True
            objdialog.OverwritePrompt = True
            objdialog.ValidateNames = True

            If objdialog.ShowDialog = DialogResult.OK Then
                SelezioneFileSalvataggio = objdialog.FileName
            End If


        Catch ex As Exception
            SelezioneFileSalvataggio = ""
        End Try
    End Function
    ''' <summary>
    ''' Runs one conversion on the UI thread and turns its outcome into a UI state. A failed path
    ''' check or a non-empty message from ConversioneDocumento stops with StatoUIFermaConversione. A
    ''' cancel also deletes the destination. Only a clean finish reaches StatoUIFineConversione.
    ''' Each outcome except an escaping exception is logged first.
    ''' </summary>
    Private Sub AvviaProcessoConversione()
        Try
            ' Holds the messages from ControlloElementiConversione, each preceded by a NewLine;
            ' empty means both paths passed.
            Dim statoConversioneVerificaErrori As String = ""
            Dim statoConversioneconEsecuzioneDocquery As String = ""

            'Mostro lo stato dell'operazione in corso
            Call StatoUIAvviaConversione()
            ' StatoUIAvviaConversione, called just before, has emptied the log, cleared the cancel
            ' flag and raised the in-progress flag that the Closing handler checks.
            Call ScriviLog("Processo di Conversione avviato...")

            'Verifco i parametri da utilizzare per la creazione della conversione
            statoConversioneVerificaErrori = ControlloElementiConversione()
            ' Non-empty means at least one path check failed, for example no source chosen. The
            ' messages go to the log, and the buttons are restored so the user can fix the paths.
            If statoConversioneVerificaErrori <> "" Then
                Call ScriviLog(statoConversioneVerificaErrori)
                Call StatoUIFermaConversione()
                Exit Sub
            End If

            'Creo il Documento Convertito
            statoConversioneconEsecuzioneDocquery = ""
            ' Returns an empty string both on success and after a cancel, because each cancel
            ' guard in ConversioneDocumento returns the message while it is still empty. The
            ' cancel flag tested below tells the two cases apart.
            statoConversioneconEsecuzioneDocquery = ConversioneDocumento()
            ' A non-empty message covers three cases: a failed compatibility check, an error
            ' reported by ClassMain.InserisciDatiModuloSalvataggio, or the generic text set by
            ' ConversioneDocumento's Catch.
            If statoConversioneconEsecuzioneDocquery <> "" Then
                Call ScriviLog(statoConversioneconEsecuzioneDocquery)
                Call StatoUIFermaConversione()
                Exit Sub
            End If

            'Verifico che non sia stato annullato il processo di conversione
            If statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then
                ' Reached only when ConversioneDocumento returned empty with the cancel flag set.
                ' The destination may already hold the template and part of the data, so it is
                ' removed below.
                Call ScriviLog("Conversione Documento Interrotta. La conversione è stata annullata dall'utente")
                If IO.File.Exists(statoConversione.conFileDestinazione) Then
                    IO.File.Delete(statoConversione.conFileDestinazione)
                End If
                ' Clears both flags and re-enables Annulla, Indietro and Start, so a new attempt
                ' can begin.
                Call StatoUIFermaConversione()
                Exit Sub
            End If

            'Termino il processo di Conversione
            Call ScriviLog("Processo di Conversione del documento terminato.")
            ' Leaves only Fine enabled, so a finished wizard cannot be run again or stepped back.
            Call StatoUIFineConversione()
        Catch ex As Exception
            ' An exception escaping the steps above stops the run with no log line; the flags and
            ' buttons are still restored.
            Call StatoUIFermaConversione()
        End Try
    End Sub
    ''' <summary>
    ''' Compatibility checks and table copy that read the source save file directly, with no working
    ''' copy. It copies the empty template to the destination, then copies the user's tables into
    ''' it; comma data are copied only for commi present in both module versions. Returns an empty
    ''' string on success or cancel, otherwise a message. Unlike ConversioneDocumento it does not
    ''' patch the source schema, does not copy Copertine or ArCriticita, and treats an equal version
    ''' as needing no conversion whatever the software value.
    ''' </summary>
    Private Function ConversioneDocumentoNew() As String
        ' Stays empty while every check passes. The first failing check writes its message here,
        ' and the next guard returns it.
        Dim conversioneDocumento As String = ""

        Try
            Call ScriviLog("Analisi Documento")

            'Carico i dati del Modulo di salvataggio da analizzare
            Dim moduloSalvataggio As ClassMain.StrModuliSalvataggio = CaricaDatiModuloSalvataggio(statoConversione.conFileOrigine)

            'Verifico se il documento verificato è un documento DocQuery VAREF
            If moduloSalvataggio.tipo <> "MODULOSALVATAGGIO" Then conversioneDocumento = "Si è verificato un errore durante il processo, il file selezionato non è un file valido per la conversione"
            ' This guard is repeated after every step. It returns on an error message or on a
            ' cancel request; after a cancel the returned message is still empty, and the caller
            ' reads it together with the flag.
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ' Lets pending window messages run, including a click on btnAnnullaOperazione that
            ' sets the flag the next guard tests.
            System.Windows.Forms.Application.DoEvents()
            'Verifico che il software, la lingua e lo schema siano compatibili con quelli
            'Utilizzati dall'applicazione
            If VerificaCorrispondenzaSoftwareLinguaSchema(moduloSalvataggio.software, moduloSalvataggio.schema, moduloSalvataggio.lingua) <> 1 Then conversioneDocumento = "Si è verificato un errore durante il processo, il file selezionato non è un file compatibile con questa versione del software"
            ' The compatibility result is 1 only when software, schema and language all equal the
            ' values in ClassMain.AppPreImpostazioni. Any other result has set the message
            ' returned here.
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            System.Windows.Forms.Application.DoEvents()
            'Verifico che ci sia necessità di portare il documento alla versione corrente
            If moduloSalvataggio.versione = ClassMain.ModuloValido.versione Then conversioneDocumento = "Si è verificato un errore durante il processo, il file selezionato non necessita di essere convertito"
            ' In this function an equal version alone means there is nothing to convert.
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            System.Windows.Forms.Application.DoEvents()
            'Verifico la versione del documento da convertire deve essere antecedente a quella
            'del modulo valido
            If moduloSalvataggio.versione > ClassMain.ModuloValido.versione Then conversioneDocumento = "Si è verificato un errore durante il processo, il file selezionato è stato creato con una versione più recente del motore di valutazione"
            ' Files newer than the valid module are refused. For example, a file at version 9
            ' against a valid module at version 8 stops here.
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            System.Windows.Forms.Application.DoEvents()
            'Verifico che sia presente il Modulo valutativo corrispondente al documento da convertire 
            If VerificaDisponibilitaModuloValutativoCorrispondente(moduloSalvataggio.versione) <> 1 Then conversioneDocumento = "Si è verificato un errore durante il processo, il file selezionato è stato creato con una versione del motore di valutazione che non risulta installata."
            ' The comma data are matched against the module of the file's own version, so that
            ' module must be in ClassMain.Moduli. GetModuloValutativoCorrispondente below relies
            ' on this check having passed.
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            System.Windows.Forms.Application.DoEvents()
            'Copio il Modulo di Salvataggio valido nella destinazione indicata
            IO.File.Copy(ClassMain.ModuloValido.percorsomodulosalvataggiovuoto, statoConversione.conFileDestinazione, True)
            ' The destination has just been overwritten with the empty template. The Exists test
            ' turns a missing result into a message; if Copy itself throws, the outer Catch
            ' returns the generic error.
            If IO.File.Exists(statoConversione.conFileDestinazione) <> True Then conversioneDocumento = "Si è verificato un errore durante il processo, non è stato possibile creare il file di destinazione per la conversione"
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            System.Windows.Forms.Application.DoEvents()

            'Inserisco i dati del modulo valido nel Modulo di Salvataggio di destinazione
            ClassMain.ResetErrore()
            ' ResetErrore is called just before, so AppErrore.numero reflects only this call. A
            ' non-zero number makes the function return ClassMain's own description as the
            ' message.
            Call ClassMain.InserisciDatiModuloSalvataggio(statoConversione.conFileDestinazione)
            If ClassMain.AppErrore.numero <> 0 Then Return ClassMain.AppErrore.descrizione

            'Effettuo il caricamento delle tabelle dei dataset per lavorare con esse
            Call ScriviLog("Caricamento Dati Files")

            'Carico i dati dalla tabella del file da convertire
            Dim cdlDocOrigineModulo As New ComponentModuloDataLayer
            ' There are four data layers: module definitions for the file's old version and for
            ' the current version, and save data for the source and for the destination. Only the
            ' destination layer is written; the two module layers are read to match commi and
            ' elements.
            Dim cdlDocConvModulo As New ComponentModuloDataLayer
            Dim cdlDocOrigineSalvataggio As New ComponentSalvataggioDataLayer
            Dim cdlDocConvSalvataggio As New ComponentSalvataggioDataLayer
            'Preparamento e annessa COnfigurazione delle connessioni ai rispettivi dbs
            Dim moduloValutativo As ClassMain.StrModuliValutativi = GetModuloValutativoCorrispondente(moduloSalvataggio.versione)

            ' Old module: the installed module whose version equals the file's, found by
            ' GetModuloValutativoCorrispondente.
            cdlDocOrigineModulo.cnnModulo.ConnectionString = ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                                            "Data Source=" & moduloValutativo.percorsomodulovalutativo & ";" & _
                                                            "Jet OLEDB:Database Password=" & ";")
            ' Current module. Its commi and elements decide which saved data are carried over.
            cdlDocConvModulo.cnnModulo.ConnectionString = ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                                            "Data Source=" & ClassMain.ModuloValido.percorsomodulovalutativo & ";" & _
                                                            "Jet OLEDB:Database Password=" & ";")
            ' Source save file, read one table at a time.
            cdlDocOrigineSalvataggio.cnnSalvataggio.ConnectionString = ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                                            "Data Source=" & statoConversione.conFileOrigine & ";" & _
                                                            "Jet OLEDB:Database Password=" & ";")
            ' Destination, just created from the template. Every Update below writes into this
            ' file.
            cdlDocConvSalvataggio.cnnSalvataggio.ConnectionString = ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                                            "Data Source=" & statoConversione.conFileDestinazione & ";" & _
                                                            "Jet OLEDB:Database Password=" & ";")

            'Carico tutti i dati nelle DataTable dei Datasets e li utilizzo per popolare il modlulo di salvataggio di destinazione
            cdlDocOrigineModulo.daSezioni.Fill(cdlDocOrigineModulo.dsModulo.Sezioni)
            ' Sections, chapters, requirements and paragraphs of both modules are loaded, but the
            ' copy below reads only Commi and ElementiCompilativi from the module layers.
            cdlDocOrigineModulo.daCapitoliCompilativi.Fill(cdlDocOrigineModulo.dsModulo.CapitoliCompilativi)
            cdlDocOrigineModulo.daCapitoliValutativi.Fill(cdlDocOrigineModulo.dsModulo.CapitoliValutativi)
            cdlDocOrigineModulo.daRequisitiCompilativi.Fill(cdlDocOrigineModulo.dsModulo.RequisitiCompilativi)
            cdlDocOrigineModulo.daRequisitiValutativi.Fill(cdlDocOrigineModulo.dsModulo.RequisitiValutativi)
            cdlDocOrigineModulo.daParagrafi.Fill(cdlDocOrigineModulo.dsModulo.Paragrafi)

            cdlDocConvModulo.daSezioni.Fill(cdlDocConvModulo.dsModulo.Sezioni)
            cdlDocConvModulo.daCapitoliCompilativi.Fill(cdlDocConvModulo.dsModulo.CapitoliCompilativi)
            cdlDocConvModulo.daCapitoliValutativi.Fill(cdlDocConvModulo.dsModulo.CapitoliValutativi)
            cdlDocConvModulo.daRequisitiCompilativi.Fill(cdlDocConvModulo.dsModulo.RequisitiCompilativi)
            cdlDocConvModulo.daRequisitiValutativi.Fill(cdlDocConvModulo.dsModulo.RequisitiValutativi)
            cdlDocConvModulo.daParagrafi.Fill(cdlDocConvModulo.dsModulo.Paragrafi)

            'Carico tutti i datai nelle DataTable dei Dataset dei commi e degli elementi,
            'e li utilizzo per inserire i dati nel documento convertito
            cdlDocOrigineModulo.daElementiCompilativi.Fill(cdlDocOrigineModulo.dsModulo.ElementiCompilativi)
            ' The current module's ElementiCompilativi decide which saved element values are kept.
            ' Commi from both modules are compared by comCodice in the comma loop.
            cdlDocOrigineModulo.daCommi.Fill(cdlDocOrigineModulo.dsModulo.Commi)
            cdlDocConvModulo.daElementiCompilativi.Fill(cdlDocConvModulo.dsModulo.ElementiCompilativi)
            cdlDocConvModulo.daCommi.Fill(cdlDocConvModulo.dsModulo.Commi)

            'Imposto i parametri della barra di avanzamento per visualizzare il processo di stampa
            ProgressBarOperazione.Minimum = 0
            ' One step per comma, plus room for the fixed steps. Thirteen increments happen before
            ' the comma loop, so with 200 commi the bar ends at 213 of 215 and never passes
            ' Maximum, which would throw.
            ProgressBarOperazione.Maximum = cdlDocConvModulo.dsModulo.Commi.Count + 15

            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            ' Logged once the module data are loaded; the copy of the user's own tables starts
            ' below.
            Call ScriviLog("Conversione File")
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            'Scarico i dati dal file convertito, lo sovrascrivo con il valido e poi vado a reinserire i dati esistenti
            'Carico i dati nelle table esistenti
            cdlDocOrigineSalvataggio.dsSalvataggio.Intestazioni.Clear()
            ' The source table was cleared just before, so Fill does not add to rows from an
            ' earlier read. Every table below follows the same steps: Clear, Fill, then copy row
            ' by row.
            cdlDocOrigineSalvataggio.daIntestazioni.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Intestazioni)
            Dim ri As Integer
            Dim riRowIn As XSalvataggio.IntestazioniRow
            Dim riOutRowOut As XSalvataggio.IntestazioniRow
            ' Each row is rebuilt field by field in the destination's typed table, so only the
            ' seven listed header columns are carried over. Any other destination column keeps the
            ' default of a new row.
            For ri = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Intestazioni.Count - 1
                riRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Intestazioni.Item(ri)
                riOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Intestazioni.NewIntestazioniRow()
                riOutRowOut.intAzienda = riRowIn.intAzienda
                riOutRowOut.intCodice = riRowIn.intCodice
                riOutRowOut.intData = riRowIn.intData
                riOutRowOut.intDocumentoNumero = riRowIn.intDocumentoNumero
                riOutRowOut.intFile = riRowIn.intFile
                riOutRowOut.intPercorso = riRowIn.intPercorso
                riOutRowOut.intRevisioneNumero = riRowIn.intRevisioneNumero
                cdlDocConvSalvataggio.dsSalvataggio.Intestazioni.AddIntestazioniRow(riOutRowOut)
                ' Calling Update after each Add inserts the new row into the destination file at
                ' once. AcceptChanges then marks the table unchanged, so the next Update sends
                ' only the next row.
                cdlDocConvSalvataggio.daIntestazioni.Update(cdlDocConvSalvataggio.dsSalvataggio.Intestazioni)
                cdlDocConvSalvataggio.dsSalvataggio.Intestazioni.AcceptChanges()
            Next
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            cdlDocOrigineSalvataggio.dsSalvataggio.Revisioni.Clear()
            ' Revisions: seven columns are copied per row, in the same Clear, Fill, Add, Update
            ' order as the headers.
            cdlDocOrigineSalvataggio.daRevisioni.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Revisioni)
            Dim rv As Integer
            Dim rvRowIn As XSalvataggio.RevisioniRow
            Dim rvOutRowOut As XSalvataggio.RevisioniRow
            For rv = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Revisioni.Count - 1
                rvRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Revisioni.Item(rv)
                rvOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Revisioni.NewRevisioniRow()
                rvOutRowOut.revApprovato = rvRowIn.revApprovato
                rvOutRowOut.revData = rvRowIn.revData
                rvOutRowOut.revNote = rvRowIn.revNote
                rvOutRowOut.revNumero = rvRowIn.revNumero
                rvOutRowOut.revOrdine = rvRowIn.revOrdine
                rvOutRowOut.revPreparato = rvRowIn.revPreparato
                rvOutRowOut.revVerificato = rvRowIn.revVerificato
                cdlDocConvSalvataggio.dsSalvataggio.Revisioni.AddRevisioniRow(rvOutRowOut)
                cdlDocConvSalvataggio.daRevisioni.Update(cdlDocConvSalvataggio.dsSalvataggio.Revisioni)
                cdlDocConvSalvataggio.dsSalvataggio.Revisioni.AcceptChanges()
            Next
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            'Carico le Disposizioni dell'utente
            cdlDocOrigineSalvataggio.dsSalvataggio.Disposizioni.Clear()
            ' Disposizioni, Direttive and Norme below each carry the same four columns: ordering,
            ' reference, type and title.
            cdlDocOrigineSalvataggio.daDisposizioni.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Disposizioni)
            Dim di As Integer
            Dim diRowIn As XSalvataggio.DisposizioniRow
            Dim diOutRowOut As XSalvataggio.DisposizioniRow
            For di = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Disposizioni.Count - 1
                diRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Disposizioni.Item(di)
                diOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Disposizioni.NewDisposizioniRow()
                diOutRowOut.disOrdine = diRowIn.disOrdine
                diOutRowOut.disRiferimento = diRowIn.disRiferimento
                diOutRowOut.disTipo = diRowIn.disTipo
                diOutRowOut.disTitolo = diRowIn.disTitolo
                cdlDocConvSalvataggio.dsSalvataggio.Disposizioni.AddDisposizioniRow(diOutRowOut)
                cdlDocConvSalvataggio.daDisposizioni.Update(cdlDocConvSalvataggio.dsSalvataggio.Disposizioni)
                cdlDocConvSalvataggio.dsSalvataggio.Disposizioni.AcceptChanges()
            Next
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            'Carico le Direttive dell'utente
            cdlDocOrigineSalvataggio.dsSalvataggio.Direttive.Clear()
            ' Same four-column copy as the Disposizioni table above.
            cdlDocOrigineSalvataggio.daDirettive.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Direttive)
            Dim dr As Integer
            Dim drRowIn As XSalvataggio.DirettiveRow
            Dim drOutRowOut As XSalvataggio.DirettiveRow
            For dr = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Direttive.Count - 1
                drRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Direttive.Item(dr)
                drOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Direttive.NewDirettiveRow()
                drOutRowOut.dirOrdine = drRowIn.dirOrdine
                drOutRowOut.dirRiferimento = drRowIn.dirRiferimento
                drOutRowOut.dirTipo = drRowIn.dirTipo
                drOutRowOut.dirTitolo = drRowIn.dirTitolo
                cdlDocConvSalvataggio.dsSalvataggio.Direttive.AddDirettiveRow(drOutRowOut)
                cdlDocConvSalvataggio.daDirettive.Update(cdlDocConvSalvataggio.dsSalvataggio.Direttive)
                cdlDocConvSalvataggio.dsSalvataggio.Direttive.AcceptChanges()
            Next
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            'Carico le norme dell'utente
            cdlDocOrigineSalvataggio.dsSalvataggio.Norme.Clear()
            ' Same four-column copy as the two tables above.
            cdlDocOrigineSalvataggio.daNorme.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Norme)
            Dim no As Integer
            Dim noRowIn As XSalvataggio.NormeRow
            Dim noOutRowOut As XSalvataggio.NormeRow
            For no = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Norme.Count - 1
                noRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Norme.Item(no)
                noOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Norme.NewNormeRow()
                noOutRowOut.norOrdine = noRowIn.norOrdine
                noOutRowOut.norRiferimento = noRowIn.norRiferimento
                noOutRowOut.norTipo = noRowIn.norTipo
                noOutRowOut.norTitolo = noRowIn.norTitolo
                cdlDocConvSalvataggio.dsSalvataggio.Norme.AddNormeRow(noOutRowOut)
                cdlDocConvSalvataggio.daNorme.Update(cdlDocConvSalvataggio.dsSalvataggio.Norme)
                cdlDocConvSalvataggio.dsSalvataggio.Norme.AcceptChanges()
            Next
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            'Carico i documenti allegati
            cdlDocOrigineSalvataggio.dsSalvataggio.DocumentiAllegati.Clear()
            ' Attached documents: ten columns per row, including the five generic SupA to SupE
            ' fields.
            cdlDocOrigineSalvataggio.daDocumentiAllegati.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.DocumentiAllegati)
            Dim dal As Integer
            Dim dalRowIn As XSalvataggio.DocumentiAllegatiRow
            Dim dalOutRowOut As XSalvataggio.DocumentiAllegatiRow
            For dal = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.DocumentiAllegati.Count - 1
                dalRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.DocumentiAllegati.Item(dal)
                dalOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.DocumentiAllegati.NewDocumentiAllegatiRow()
                dalOutRowOut.dalDescrizione = dalRowIn.dalDescrizione
                dalOutRowOut.dalFile = dalRowIn.dalFile
                dalOutRowOut.dalNote = dalRowIn.dalNote
                dalOutRowOut.dalOrdine = dalRowIn.dalOrdine
                dalOutRowOut.dalPercorso = dalRowIn.dalPercorso
                dalOutRowOut.dalSupA = dalRowIn.dalSupA
                dalOutRowOut.dalSupB = dalRowIn.dalSupB
                dalOutRowOut.dalSupC = dalRowIn.dalSupC
                dalOutRowOut.dalSupD = dalRowIn.dalSupD
                dalOutRowOut.dalSupE = dalRowIn.dalSupE
                cdlDocConvSalvataggio.dsSalvataggio.DocumentiAllegati.AddDocumentiAllegatiRow(dalOutRowOut)
                cdlDocConvSalvataggio.daDocumentiAllegati.Update(cdlDocConvSalvataggio.dsSalvataggio.DocumentiAllegati)
                cdlDocConvSalvataggio.dsSalvataggio.DocumentiAllegati.AcceptChanges()
            Next
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            'Carico il to do
            cdlDocOrigineSalvataggio.dsSalvataggio.ToDo.Clear()
            ' To-do rows: fourteen columns per row are copied, including SupA to SupE.
            cdlDocOrigineSalvataggio.daToDo.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ToDo)
            Dim tdl As Integer
            Dim tdlRowIn As XSalvataggio.ToDoRow
            Dim tdlOutRowOut As XSalvataggio.ToDoRow
            For tdl = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ToDo.Count - 1
                tdlRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ToDo.Item(tdl)
                tdlOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ToDo.NewToDoRow()
                tdlOutRowOut.tdlAssegnatoA = tdlRowIn.tdlAssegnatoA
                tdlOutRowOut.tdlDataCompletamento = tdlRowIn.tdlDataCompletamento
                tdlOutRowOut.tdlDataInserimento = tdlRowIn.tdlDataInserimento
                tdlOutRowOut.tdlDescrizione = tdlRowIn.tdlDescrizione
                tdlOutRowOut.tdlInseritoDa = tdlRowIn.tdlInseritoDa
                tdlOutRowOut.tdlNote = tdlRowIn.tdlNote
                tdlOutRowOut.tdlOrdine = tdlRowIn.tdlOrdine
                tdlOutRowOut.tdlStato = tdlRowIn.tdlStato
                tdlOutRowOut.tdlSupA = tdlRowIn.tdlSupA
                tdlOutRowOut.tdlSupB = tdlRowIn.tdlSupB
                tdlOutRowOut.tdlSupC = tdlRowIn.tdlSupC
                tdlOutRowOut.tdlSupD = tdlRowIn.tdlSupD
                tdlOutRowOut.tdlSupE = tdlRowIn.tdlSupE
                tdlOutRowOut.tdlTipologia = tdlRowIn.tdlTipologia
                cdlDocConvSalvataggio.dsSalvataggio.ToDo.AddToDoRow(tdlOutRowOut)
                cdlDocConvSalvataggio.daToDo.Update(cdlDocConvSalvataggio.dsSalvataggio.ToDo)
                cdlDocConvSalvataggio.dsSalvataggio.ToDo.AcceptChanges()
            Next
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            'Carico tutte le variabili
            cdlDocOrigineSalvataggio.dsSalvataggio.Variabili.Clear()
            ' Variable name and value pairs, copied as they are; nothing checks them against the
            ' current module.
            cdlDocOrigineSalvataggio.daVariabili.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Variabili)
            Dim va As Integer
            Dim vaRowIn As XSalvataggio.VariabiliRow
            Dim vaOutRowOut As XSalvataggio.VariabiliRow
            For va = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Variabili.Count - 1
                vaRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Variabili.Item(va)
                vaOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Variabili.NewVariabiliRow()
                vaOutRowOut.varValore = vaRowIn.varValore
                vaOutRowOut.varVariabile = vaRowIn.varVariabile
                cdlDocConvSalvataggio.dsSalvataggio.Variabili.AddVariabiliRow(vaOutRowOut)
                cdlDocConvSalvataggio.daVariabili.Update(cdlDocConvSalvataggio.dsSalvataggio.Variabili)
                cdlDocConvSalvataggio.dsSalvataggio.Variabili.AcceptChanges()
            Next
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            'Carico gli ElementiCompilativi quelli esistenti e inserisco quelli mancanti come campi vuoti
            cdlDocOrigineSalvataggio.dsSalvataggio.ElementiCompilativi.Clear()
            ' Here the Fill loads every saved element at once. The loop below then looks elements
            ' up by code instead of walking the saved rows.
            cdlDocOrigineSalvataggio.daElementiCompilativi.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ElementiCompilativi)
            Dim ecm As Integer
            Dim ecMRowIn As XModulo.ElementiCompilativiRow
            Dim ecsRowIn As XSalvataggio.ElementiCompilativiRow
            Dim ecOutRowOut As XSalvataggio.ElementiCompilativiRow
            ' Driven by the current module's element list, not by the saved rows. A saved value
            ' survives only if its ecCodice still exists in the module: a code dropped from the
            ' module loses its value, and a code new to the module gets no row here.
            For ecm = 0 To cdlDocConvModulo.dsModulo.ElementiCompilativi.Count - 1
                ecMRowIn = cdlDocConvModulo.dsModulo.ElementiCompilativi.Item(ecm)
                ' FindByecCodice is the typed primary-key lookup on the saved rows. It returns
                ' Nothing when the code is absent.
                ecsRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ElementiCompilativi.FindByecCodice(ecMRowIn.ecCodice)
                If Not (ecsRowIn Is Nothing) Then
                    ecOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ElementiCompilativi.NewElementiCompilativiRow()
                    ecOutRowOut.ecCodice = ecsRowIn.ecCodice
                    ecOutRowOut.ecValore = ecsRowIn.ecValore
                    cdlDocConvSalvataggio.dsSalvataggio.ElementiCompilativi.AddElementiCompilativiRow(ecOutRowOut)
                    cdlDocConvSalvataggio.daElementiCompilativi.Update(cdlDocConvSalvataggio.dsSalvataggio.ElementiCompilativi)
                    cdlDocConvSalvataggio.dsSalvataggio.ElementiCompilativi.AcceptChanges()
                End If
            Next
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            'Carico tutte le variabili dell'Analisi dei Rischi
            cdlDocOrigineSalvataggio.dsSalvataggio.ArVariabili.Clear()
            ' Risk-analysis variables: name and value pairs copied without any comparison against
            ' the module.
            cdlDocOrigineSalvataggio.daArVariabili.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArVariabili)
            Dim ara As Integer
            Dim araRowIn As XSalvataggio.ArVariabiliRow
            Dim araOutRowOut As XSalvataggio.ArVariabiliRow
            For ara = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArVariabili.Count - 1
                araRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArVariabili.Item(ara)
                araOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArVariabili.NewArVariabiliRow()
                araOutRowOut.arVarValore = araRowIn.arVarValore
                araOutRowOut.arVarVariabile = araRowIn.arVarVariabile
                cdlDocConvSalvataggio.dsSalvataggio.ArVariabili.AddArVariabiliRow(araOutRowOut)
                cdlDocConvSalvataggio.daArVariabili.Update(cdlDocConvSalvataggio.dsSalvataggio.ArVariabili)
                cdlDocConvSalvataggio.dsSalvataggio.ArVariabili.AcceptChanges()
            Next
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            'Carico tutte le variabili del Foglio Tecnico
            cdlDocOrigineSalvataggio.dsSalvataggio.FtVariabili.Clear()
            ' Technical-sheet variables, copied the same way as the risk-analysis variables.
            cdlDocOrigineSalvataggio.daFtVariabili.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.FtVariabili)
            Dim fta As Integer
            Dim ftaRowIn As XSalvataggio.FtVariabiliRow
            Dim ftaOutRowOut As XSalvataggio.FtVariabiliRow
            For fta = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.FtVariabili.Count - 1
                ftaRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.FtVariabili.Item(fta)
                ftaOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.FtVariabili.NewFtVariabiliRow()
                ftaOutRowOut.ftVarValore = ftaRowIn.ftVarValore
                ftaOutRowOut.ftVarVariabile = ftaRowIn.ftVarVariabile
                cdlDocConvSalvataggio.dsSalvataggio.FtVariabili.AddFtVariabiliRow(ftaOutRowOut)
                cdlDocConvSalvataggio.daFtVariabili.Update(cdlDocConvSalvataggio.dsSalvataggio.FtVariabili)
                cdlDocConvSalvataggio.dsSalvataggio.FtVariabili.AcceptChanges()
            Next
            If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
            ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
            System.Windows.Forms.Application.DoEvents()

            ' Becomes True at the first comma whose version changed, so the heading of the
            ' re-evaluation list is logged once, just above the first listed comma.
            Dim stampaStatoCriticitaTitolo As Boolean = False

            'Ciclo il Modulo Valutativo valido e vado a prendere tutti i suoi Commi
            Dim co As Integer
            Dim coMRowIn As XModulo.CommiRow
            Dim coDRowIn As XModulo.CommiRow
            Dim codCodice As String
            ' Walks the commi of the current module; each comma advances the bar by one. Commi
            ' that exist only in the old module are never visited, so their saved data are not
            ' carried over.
            For co = 0 To cdlDocConvModulo.dsModulo.Commi.Count - 1

                'Verifico se il comma è presente nel Modulo Valutativo da Convertire
                If conversioneDocumento <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return conversioneDocumento
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()
                coMRowIn = cdlDocConvModulo.dsModulo.Commi.Item(co)
                ' FindBycomCodice returns Nothing when the comma is absent from the old module.
                ' Such a comma gets no saved data in the destination.
                coDRowIn = cdlDocOrigineModulo.dsModulo.Commi.FindBycomCodice(coMRowIn.comCodice)
                codCodice = coMRowIn.comCodice

                ' Only commi present in both modules get data. If comVersione matches, the
                ' assisted-evaluation elements, answers and sequence are copied too; otherwise
                ' those three are left out and the comma is listed in the log.
                If Not (coDRowIn Is Nothing) Then

                    'Verifico che il comma non abbia subito modifiche nella Valutazione Assistita,
                    'In questo caso se c'erano importi li tolgo dal documento convertito e inserisco
                    'Elementi Vuoti.
                    If coMRowIn.comVersione = coDRowIn.comVersione Then

                        'Carico le variabili della Valutazione Assistita dell'Analisi dei Rischi
                        cdlDocOrigineSalvataggio.dsSalvataggio.ArVAElementi.Clear()
                        ' The adapter's query takes the comma code as its comCodice parameter, so
                        ' Fill loads only this comma's rows. The Clear before it keeps the
                        ' previous comma's rows from being copied a second time.
                        cdlDocOrigineSalvataggio.daArVAElementiComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daArVAElementiComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArVAElementi)
                        Dim vae As Integer
                        Dim vaeRowIn As XSalvataggio.ArVAElementiRow
                        Dim vaeOutRowOut As XSalvataggio.ArVAElementiRow
                        For vae = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArVAElementi.Count - 1
                            vaeRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArVAElementi.Item(vae)
                            vaeOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArVAElementi.NewArVAElementiRow()
                            vaeOutRowOut.comCodice = vaeRowIn.comCodice
                            vaeOutRowOut.evId = vaeRowIn.evId
                            vaeOutRowOut.vaeRisultato = vaeRowIn.vaeRisultato
                            cdlDocConvSalvataggio.dsSalvataggio.ArVAElementi.AddArVAElementiRow(vaeOutRowOut)
                            cdlDocConvSalvataggio.daArVAElementi.Update(cdlDocConvSalvataggio.dsSalvataggio.ArVAElementi)
                            cdlDocConvSalvataggio.dsSalvataggio.ArVAElementi.AcceptChanges()
                        Next
                        cdlDocOrigineSalvataggio.dsSalvataggio.ArVARisposte.Clear()
                        ' Answers of the assisted evaluation for the same comma, loaded through
                        ' the parameterised adapter in the same way.
                        cdlDocOrigineSalvataggio.daArVARisposteComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daArVARisposteComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArVARisposte)
                        Dim var As Integer
                        Dim varRowIn As XSalvataggio.ArVARisposteRow
                        Dim varOutRowOut As XSalvataggio.ArVARisposteRow
                        For var = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArVARisposte.Count - 1
                            varRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArVARisposte.Item(var)
                            varOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArVARisposte.NewArVARisposteRow()
                            varOutRowOut.comCodice = varRowIn.comCodice
                            varOutRowOut.emId = varRowIn.emId
                            varOutRowOut.evId = varRowIn.evId
                            varOutRowOut.rmId = varRowIn.rmId
                            varOutRowOut.varStato = varRowIn.varStato
                            cdlDocConvSalvataggio.dsSalvataggio.ArVARisposte.AddArVARisposteRow(varOutRowOut)
                            cdlDocConvSalvataggio.daArVARisposte.Update(cdlDocConvSalvataggio.dsSalvataggio.ArVARisposte)
                            cdlDocConvSalvataggio.dsSalvataggio.ArVARisposte.AcceptChanges()
                        Next
                        cdlDocOrigineSalvataggio.dsSalvataggio.ArVASequenza.Clear()
                        ' Answer sequence for the same comma; this is the last of the three tables
                        ' that depend on the comma version.
                        cdlDocOrigineSalvataggio.daArVASequenzaComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daArVASequenzaComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArVASequenza)
                        Dim vas As Integer
                        Dim vasRowIn As XSalvataggio.ArVASequenzaRow
                        Dim vasOutRowOut As XSalvataggio.ArVASequenzaRow
                        For vas = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArVASequenza.Count - 1
                            vasRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArVASequenza.Item(vas)
                            vasOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArVASequenza.NewArVASequenzaRow()
                            vasOutRowOut.comCodice = vasRowIn.comCodice
                            vasOutRowOut.evId = vasRowIn.evId
                            vasOutRowOut.vasNumero = vasRowIn.vasNumero
                            cdlDocConvSalvataggio.dsSalvataggio.ArVASequenza.AddArVASequenzaRow(vasOutRowOut)
                            cdlDocConvSalvataggio.daArVASequenza.Update(cdlDocConvSalvataggio.dsSalvataggio.ArVASequenza)
                            cdlDocConvSalvataggio.dsSalvataggio.ArVASequenza.AcceptChanges()
                        Next

                    Else
                        ' For a comma whose version changed, its other saved data are still copied
                        ' below, but the three assisted-evaluation tables are skipped.
                        If stampaStatoCriticitaTitolo = False Then
                            stampaStatoCriticitaTitolo = True
                            Call ScriviLog("Elenco Commi, da rivalutare, che hanno subito modifiche nella Valutazione Assistita dell'Analisi dei Rischi:")
                        End If
                        ' Produces a log line such as 'Sezione 2 Requisito 5 Comma 3', using the
                        ' numbers from the current module's row.
                        Call ScriviLog("Sezione " & coMRowIn.sezNumero.ToString & _
                                       " Requisito " & coMRowIn.rvNumero.ToString & _
                                       " Comma " & coMRowIn.comNumero.ToString)

                    End If

                    'Carico le variabili della Scheda di Valutazione dell'Analisi dei Rischi
                    cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazioneAssistita.Clear()
                    ' From here on, each table is copied for every comma found in both modules,
                    ' whatever its version.
                    cdlDocOrigineSalvataggio.daArValutazioneAssistitaComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                    cdlDocOrigineSalvataggio.daArValutazioneAssistitaComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazioneAssistita)
                    Dim ara3ass As Integer
                    Dim ara3assRowIn As XSalvataggio.ArValutazioneAssistitaRow
                    Dim ara3assOutRowOut As XSalvataggio.ArValutazioneAssistitaRow
                    For ara3ass = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazioneAssistita.Count - 1
                        ara3assRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazioneAssistita.Item(ara3ass)
                        ara3assOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArValutazioneAssistita.NewArValutazioneAssistitaRow()
                        ara3assOutRowOut.araCO = ara3assRowIn.araCO
                        ara3assOutRowOut.araNA = ara3assRowIn.araNA
                        ara3assOutRowOut.araNC = ara3assRowIn.araNC
                        ara3assOutRowOut.araRisultato = ara3assRowIn.araRisultato
                        ara3assOutRowOut.araStato = ara3assRowIn.araStato
                        ara3assOutRowOut.comCodice = ara3assRowIn.comCodice
                        cdlDocConvSalvataggio.dsSalvataggio.ArValutazioneAssistita.AddArValutazioneAssistitaRow(ara3assOutRowOut)
                        cdlDocConvSalvataggio.daArValutazioneAssistita.Update(cdlDocConvSalvataggio.dsSalvataggio.ArValutazioneAssistita)
                        cdlDocConvSalvataggio.dsSalvataggio.ArValutazioneAssistita.AcceptChanges()
                    Next

                    cdlDocOrigineSalvataggio.dsSalvataggio.ArCriticitaTipologia.Clear()
                    ' Hazard-type rows for this comma. Only the type and the comma code are
                    ' carried.
                    cdlDocOrigineSalvataggio.daArCriticitaTipologiaComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                    cdlDocOrigineSalvataggio.daArCriticitaTipologiaComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArCriticitaTipologia)
                    Dim act2 As Integer
                    Dim act2RowIn As XSalvataggio.ArCriticitaTipologiaRow
                    Dim act2OutRowOut As XSalvataggio.ArCriticitaTipologiaRow
                    For act2 = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArCriticitaTipologia.Count - 1
                        act2RowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArCriticitaTipologia.Item(act2)
                        act2OutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArCriticitaTipologia.NewArCriticitaTipologiaRow()
                        act2OutRowOut.actTipo = act2RowIn.actTipo
                        act2OutRowOut.comCodice = act2RowIn.comCodice
                        cdlDocConvSalvataggio.dsSalvataggio.ArCriticitaTipologia.AddArCriticitaTipologiaRow(act2OutRowOut)
                        cdlDocConvSalvataggio.daArCriticitaTipologia.Update(cdlDocConvSalvataggio.dsSalvataggio.ArCriticitaTipologia)
                        cdlDocConvSalvataggio.dsSalvataggio.ArCriticitaTipologia.AcceptChanges()
                    Next
                    cdlDocOrigineSalvataggio.dsSalvataggio.ArImmagini.Clear()
                    ' Images for this comma: caption, file, id, order, path and comma code.
                    cdlDocOrigineSalvataggio.daArImmaginiComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                    cdlDocOrigineSalvataggio.daArImmaginiComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArImmagini)
                    Dim ar3i As Integer
                    Dim ar3iRowIn As XSalvataggio.ArImmaginiRow
                    Dim ar3iOutRowOut As XSalvataggio.ArImmaginiRow
                    For ar3i = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArImmagini.Count - 1
                        ar3iRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArImmagini.Item(ar3i)
                        ar3iOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArImmagini.NewArImmaginiRow()
                        ar3iOutRowOut.ariDidascalia = ar3iRowIn.ariDidascalia
                        ar3iOutRowOut.ariFile = ar3iRowIn.ariFile
                        ar3iOutRowOut.ariId = ar3iRowIn.ariId
                        ar3iOutRowOut.ariOrdine = ar3iRowIn.ariOrdine
                        ar3iOutRowOut.ariPercorso = ar3iRowIn.ariPercorso
                        ar3iOutRowOut.comCodice = ar3iRowIn.comCodice
                        cdlDocConvSalvataggio.dsSalvataggio.ArImmagini.AddArImmaginiRow(ar3iOutRowOut)
                        cdlDocConvSalvataggio.daArImmagini.Update(cdlDocConvSalvataggio.dsSalvataggio.ArImmagini)
                        cdlDocConvSalvataggio.dsSalvataggio.ArImmagini.AcceptChanges()

                    Next
                    cdlDocOrigineSalvataggio.dsSalvataggio.ArRiepilogo.Clear()
                    ' Summary rows for this comma, including the exclusion and override fields.
                    cdlDocOrigineSalvataggio.daArRiepilogoComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                    cdlDocOrigineSalvataggio.daArRiepilogoComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArRiepilogo)
                    Dim ar2r As Integer
                    Dim ar2Rrow As XSalvataggio.ArRiepilogoRow
                    Dim ar2ROutRow As XSalvataggio.ArRiepilogoRow
                    For ar2r = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArRiepilogo.Count - 1
                        ar2Rrow = cdlDocOrigineSalvataggio.dsSalvataggio.ArRiepilogo.Item(ar2r)
                        ar2ROutRow = cdlDocConvSalvataggio.dsSalvataggio.ArRiepilogo.NewArRiepilogoRow()
                        ar2ROutRow.arrEsclusioneVA = ar2Rrow.arrEsclusioneVA
                        ar2ROutRow.arrForzatura = ar2Rrow.arrForzatura
                        ar2ROutRow.arrRisultato = ar2Rrow.arrRisultato
                        ar2ROutRow.arrStato = ar2Rrow.arrStato
                        ar2ROutRow.comCodice = ar2Rrow.comCodice
                        cdlDocConvSalvataggio.dsSalvataggio.ArRiepilogo.AddArRiepilogoRow(ar2ROutRow)
                        cdlDocConvSalvataggio.daArRiepilogo.Update(cdlDocConvSalvataggio.dsSalvataggio.ArRiepilogo)
                        cdlDocConvSalvataggio.dsSalvataggio.ArRiepilogo.AcceptChanges()
                    Next


                    cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazione.Clear()
                    ' Evaluation rows for this comma, with their CO, NA and NC columns.
                    cdlDocOrigineSalvataggio.daArValutazioneComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                    cdlDocOrigineSalvataggio.daArValutazioneComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazione)
                    Dim ar2v As Integer
                    Dim ar2vRowIn As XSalvataggio.ArValutazioneRow
                    Dim ar2vOutRowOut As XSalvataggio.ArValutazioneRow
                    For ar2v = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazione.Count - 1
                        ar2vRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazione.Item(ar2v)
                        ar2vOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArValutazione.NewArValutazioneRow()
                        ar2vOutRowOut.arvCO = ar2vRowIn.arvCO
                        ar2vOutRowOut.arvId = ar2vRowIn.arvId
                        ar2vOutRowOut.arvNA = ar2vRowIn.arvNA
                        ar2vOutRowOut.arvNC = ar2vRowIn.arvNC
                        ar2vOutRowOut.arvOrdine = ar2vRowIn.arvOrdine
                        ar2vOutRowOut.comCodice = ar2vRowIn.comCodice
                        cdlDocConvSalvataggio.dsSalvataggio.ArValutazione.AddArValutazioneRow(ar2vOutRowOut)
                        cdlDocConvSalvataggio.daArValutazione.Update(cdlDocConvSalvataggio.dsSalvataggio.ArValutazione)
                        cdlDocConvSalvataggio.dsSalvataggio.ArValutazione.AcceptChanges()
                    Next

                    'Carico le variabili del Foglio Tecnico
                    cdlDocOrigineSalvataggio.dsSalvataggio.FtAllegati.Clear()
                    ' Technical-sheet attachments for this comma: eight columns per row.
                    cdlDocOrigineSalvataggio.daFtAllegatiComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                    cdlDocOrigineSalvataggio.daFtAllegatiComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.FtAllegati)
                    Dim fta2u As Integer
                    Dim fta2uRowIn As XSalvataggio.FtAllegatiRow
                    Dim fta2uOutRowOut As XSalvataggio.FtAllegatiRow
                    For fta2u = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.FtAllegati.Count - 1
                        fta2uRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.FtAllegati.Item(fta2u)
                        fta2uOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.FtAllegati.NewFtAllegatiRow()
                        fta2uOutRowOut.comCodice = fta2uRowIn.comCodice
                        fta2uOutRowOut.ftaCollocazione = fta2uRowIn.ftaCollocazione
                        fta2uOutRowOut.ftaContenuto = fta2uRowIn.ftaContenuto
                        fta2uOutRowOut.ftaDenominazione = fta2uRowIn.ftaDenominazione
                        fta2uOutRowOut.ftaId = fta2uRowIn.ftaId
                        fta2uOutRowOut.ftaIdentificativo = fta2uRowIn.ftaIdentificativo
                        fta2uOutRowOut.ftaNumero = fta2uRowIn.ftaNumero
                        fta2uOutRowOut.ftaOrdine = fta2uRowIn.ftaOrdine
                        cdlDocConvSalvataggio.dsSalvataggio.FtAllegati.AddFtAllegatiRow(fta2uOutRowOut)
                        cdlDocConvSalvataggio.daFtAllegati.Update(cdlDocConvSalvataggio.dsSalvataggio.FtAllegati)
                        cdlDocConvSalvataggio.dsSalvataggio.FtAllegati.AcceptChanges()
                    Next
                    cdlDocOrigineSalvataggio.dsSalvataggio.FtImmagini.Clear()
                    ' Technical-sheet images for this comma, copied the same way as the
                    ' risk-analysis images.
                    cdlDocOrigineSalvataggio.daFtImmaginiComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                    cdlDocOrigineSalvataggio.daFtImmaginiComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.FtImmagini)
                    Dim fti2u As Integer
                    Dim fti2uRowIn As XSalvataggio.FtImmaginiRow
                    Dim fti2uOutRowOut As XSalvataggio.FtImmaginiRow
                    For fti2u = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.FtImmagini.Count - 1
                        fti2uRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.FtImmagini.Item(fti2u)
                        fti2uOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.FtImmagini.NewFtImmaginiRow()
                        fti2uOutRowOut.ftiDidascalia = fti2uRowIn.ftiDidascalia
                        fti2uOutRowOut.ftiFile = fti2uRowIn.ftiFile
                        fti2uOutRowOut.ftiId = fti2uRowIn.ftiId
                        fti2uOutRowOut.ftiOrdine = fti2uRowIn.ftiOrdine
                        fti2uOutRowOut.ftiPercorso = fti2uRowIn.ftiPercorso
                        fti2uOutRowOut.comCodice = fti2uRowIn.comCodice
                        cdlDocConvSalvataggio.dsSalvataggio.FtImmagini.AddFtImmaginiRow(fti2uOutRowOut)
                        cdlDocConvSalvataggio.daFtImmagini.Update(cdlDocConvSalvataggio.dsSalvataggio.FtImmagini)
                        cdlDocConvSalvataggio.dsSalvataggio.FtImmagini.AcceptChanges()
                    Next
                    cdlDocOrigineSalvataggio.dsSalvataggio.FtRiepilogo.Clear()
                    ' Technical-sheet summary for this comma: result, state and comma code.
                    cdlDocOrigineSalvataggio.daFtRiepilogoComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                    cdlDocOrigineSalvataggio.daFtRiepilogoComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.FtRiepilogo)
                    Dim ftr2u As Integer
                    Dim ftr2uRowIn As XSalvataggio.FtRiepilogoRow
                    Dim ftr2uOutRowOut As XSalvataggio.FtRiepilogoRow
                    For ftr2u = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.FtRiepilogo.Count - 1
                        ftr2uRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.FtRiepilogo.Item(ftr2u)
                        ftr2uOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.FtRiepilogo.NewFtRiepilogoRow()
                        ftr2uOutRowOut.ftrRisultato = ftr2uRowIn.ftrRisultato
                        ftr2uOutRowOut.ftrStato = ftr2uRowIn.ftrStato
                        ftr2uOutRowOut.comCodice = ftr2uRowIn.comCodice
                        cdlDocConvSalvataggio.dsSalvataggio.FtRiepilogo.AddFtRiepilogoRow(ftr2uOutRowOut)
                        cdlDocConvSalvataggio.daFtRiepilogo.Update(cdlDocConvSalvataggio.dsSalvataggio.FtRiepilogo)
                        cdlDocConvSalvataggio.dsSalvataggio.FtRiepilogo.AcceptChanges()

                    Next
                    cdlDocOrigineSalvataggio.dsSalvataggio.FtValutazione.Clear()
                    ' Technical-sheet evaluation rows for this comma; this is the last table
                    ' copied for each comma.
                    cdlDocOrigineSalvataggio.daFtValutazioneComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                    cdlDocOrigineSalvataggio.daFtValutazioneComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.FtValutazione)
                    Dim ftv2u As Integer
                    Dim ftv2uRowIn As XSalvataggio.FtValutazioneRow
                    Dim ftv2uOutRowOut As XSalvataggio.FtValutazioneRow
                    For ftv2u = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.FtValutazione.Count - 1
                        ftv2uRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.FtValutazione.Item(ftv2u)
                        ftv2uOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.FtValutazione.NewFtValutazioneRow()
                        ftv2uOutRowOut.ftvCO = ftv2uRowIn.ftvCO
                        ftv2uOutRowOut.ftvEC = ftv2uRowIn.ftvEC
                        ftv2uOutRowOut.ftvId = ftv2uRowIn.ftvId
                        ftv2uOutRowOut.ftvMA = ftv2uRowIn.ftvMA
                        ftv2uOutRowOut.ftvOrdine = ftv2uRowIn.ftvOrdine
                        ftv2uOutRowOut.comCodice = ftv2uRowIn.comCodice
                        cdlDocConvSalvataggio.dsSalvataggio.FtValutazione.AddFtValutazioneRow(ftv2uOutRowOut)
                        cdlDocConvSalvataggio.daFtValutazione.Update(cdlDocConvSalvataggio.dsSalvataggio.FtValutazione)
                        cdlDocConvSalvataggio.dsSalvataggio.FtValutazione.AcceptChanges()
                    Next

                End If

            Next

        Catch ex As Exception
            ' Any exception from a file copy, a data access call or a typed field ends the run
            ' with this generic message.
            conversioneDocumento = "Si è verificato un errore non previsto durante il processo di Conversione"
        End Try

        ' An empty value means success or cancel; the caller tells them apart through the cancel
        ' flag.
        Return conversioneDocumento
    End Function
    ''' <summary>
    ''' Converts through a working copy. It copies the source beside itself, patches the copy's
    ''' schema with CaricaTabelle and checks it again. For versions below 8 it then rebuilds the
    ''' destination from the empty template and the copy's rows; for version 8 it copies the patched
    ''' copy straight to the destination. Returns an empty string on success or cancel, otherwise a
    ''' message.
    ''' </summary>
    Private Function ConversioneDocumento() As String
        Dim esitoConversione As String = ""
        Dim documentoappoggio As String
        ' Saved before conFileOrigine is pointed at the working copy, so the Finally can tell
        ' whether that switch happened and undo it.
        Dim fileOrigineUtente As String = statoConversione.conFileOrigine
        Try
            ' ScriviLog ends with DoEvents, so each log line is also a point where a cancel click
            ' can be handled.
            Call ScriviLog("Analisi Documento")

            'Copio il modulo di salvataggio origine salvandone una copia con il nuovo nome e poi
            'lavoro sulla copia
            documentoappoggio = Mid(statoConversione.conFileOrigine, 1, Len(statoConversione.conFileOrigine) - 4)
            documentoappoggio = documentoappoggio & "_appo.vf5"

            'Carico i dati del Modulo di salvataggio da analizzare
            Dim moduloSalvataggio As ClassMain.StrModuliSalvataggio = CaricaDatiModuloSalvataggio(statoConversione.conFileOrigine)
            'Verifico i documenti che sono eventualemente gia stati protetti, verificando se è VF5 e versione 8
            If moduloSalvataggio.versione = 8 And moduloSalvataggio.software = "VF5" Then esitoConversione = "Si è verificato un errore durante il processo, il file selezionato non è un file valido per la conversione"
            ' Checked on the user's own file before anything is copied. Version 8 with software
            ' VF5 is what this function leaves in a converted version-8 file, so such a file is
            ' refused.
            If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
            System.Windows.Forms.Application.DoEvents()
            ' Overwrites any earlier working copy with the same name, so each run patches a fresh
            ' copy of the user's file.
            System.IO.File.Copy(statoConversione.conFileOrigine, documentoappoggio, True)
            ' From here on conFileOrigine names the working copy. CaricaTabelle's schema changes,
            ' every later read and the delete at the end of this function act on the copy, never
            ' on the file the user picked. The user's path is put back when this function returns.
            statoConversione.conFileOrigine = documentoappoggio
            'Correggo i dati del Modulo di salvataggio da analizzare
            Call CaricaTabelle(statoConversione.conFileOrigine)
            'Rileggo i dati aggiornati
            moduloSalvataggio = CaricaDatiModuloSalvataggio(statoConversione.conFileOrigine)
            'Verifico se il documento verificato è un documento DocQuery VAREF
            If moduloSalvataggio.tipo <> "MODULOSALVATAGGIO" Then esitoConversione = "Si è verificato un errore durante il processo, il file selezionato non è un file valido per la conversione"
            ' From here on the values come from the patched copy. An empty tipo, which
            ' CaricaDatiModuloSalvataggio returns when it cannot read the file or finds no
            ' MODULOSALVATAGGIO row, also fails this test.
            If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
            System.Windows.Forms.Application.DoEvents()
            'Verifico che il software, la lingua e lo schema siano compatibili con quelli
            'Utilizzati dall'applicazione
            If VerificaCorrispondenzaSoftwareLinguaSchema(moduloSalvataggio.software, moduloSalvataggio.schema, moduloSalvataggio.lingua) <> 1 Then esitoConversione = "Si è verificato un errore durante il processo, il file selezionato non è un file compatibile con questa versione del software"
            ' The copy's software now reads VF5, written by CaricaTabelle, and is compared with
            ' ClassMain.AppPreImpostazioni together with schema and language. The result must be
            ' exactly 1.
            If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
            System.Windows.Forms.Application.DoEvents()
            'Verifico che ci sia necessità di portare il documento alla versione corrente
            If moduloSalvataggio.versione = ClassMain.ModuloValido.versione And moduloSalvataggio.software.ToString <> "VF5" Then esitoConversione = "Si è verificato un errore durante il processo, il file selezionato non necessita di essere convertito"
            ' Because the reread copy reports VF5, an equal version does not stop the run here.
            ' For example, a version-8 file with the valid module also at 8 continues and is
            ' copied to the destination at the end.
            If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
            System.Windows.Forms.Application.DoEvents()
            'Verifico la versione del documento da convertire deve essere antecedente a quella
            'del modulo valido
            If moduloSalvataggio.versione > ClassMain.ModuloValido.versione Then esitoConversione = "Si è verificato un errore durante il processo, il file selezionato è stato creato con una versione più recente del motore di valutazione"
            ' Files newer than the valid module are refused before anything is written to the
            ' destination.
            If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
            System.Windows.Forms.Application.DoEvents()
            'Verifico che sia presente il Modulo valutativo corrispondente al documento da convertire 
            If VerificaDisponibilitaModuloValutativoCorrispondente(moduloSalvataggio.versione) <> 1 Then esitoConversione = "Si è verificato un errore durante il processo, il file selezionato è stato creato con una versione del motore di valutazione che non risulta installata."
            ' The installed module for the file's version is required, because its commi are
            ' compared with the current module's to decide which comma data survive.
            If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
            System.Windows.Forms.Application.DoEvents()
            'Copio il Modulo di Salvataggio valido nella destinazione indicata
            If moduloSalvataggio.versione < 8 Then
                ' Versions below 8 get a destination rebuilt from the empty template; the copy
                ' overwrites any file already at that path.
                IO.File.Copy(ClassMain.ModuloValido.percorsomodulosalvataggiovuoto, statoConversione.conFileDestinazione, True)
                ' The Exists test turns a missing destination into a message. If Copy throws
                ' instead, the Catch sets the generic error.
                If IO.File.Exists(statoConversione.conFileDestinazione) <> True Then esitoConversione = "Si è verificato un errore durante il processo, non è stato possibile creare il file di destinazione per la conversione"
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                System.Windows.Forms.Application.DoEvents()
                'Inserisco i dati del modulo valido nel Modulo di Salvataggio di destinazione
                ClassMain.ResetErrore()
                Call ClassMain.InserisciDatiModuloSalvataggio(statoConversione.conFileDestinazione)
                ' ResetErrore just before means only this call's error is seen; its description
                ' becomes the returned message.
                If ClassMain.AppErrore.numero <> 0 Then Return ClassMain.AppErrore.descrizione


                'Effettuo il caricamento delle tabelle dei dataset per lavorare con esse
                Call ScriviLog("Caricamento Dati Files")

                'Carico i dati dalla tabella del file da convertire
                Dim cdlDocOrigineModulo As New ComponentModuloDataLayer
                ' Same four data layers as in ConversioneDocumentoNew. Here the source save layer
                ' reads the patched working copy, since conFileOrigine now names it.
                Dim cdlDocConvModulo As New ComponentModuloDataLayer
                Dim cdlDocOrigineSalvataggio As New ComponentSalvataggioDataLayer
                Dim cdlDocConvSalvataggio As New ComponentSalvataggioDataLayer

                'Preparamento e annessa COnfigurazione delle connessioni ai rispettivi dbs
                Dim moduloValutativo As ClassMain.StrModuliValutativi = GetModuloValutativoCorrispondente(moduloSalvataggio.versione)

                ' Old module of the file's version, looked up only after its presence was verified
                ' above.
                cdlDocOrigineModulo.cnnModulo.ConnectionString = ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                                                "Data Source=" & moduloValutativo.percorsomodulovalutativo & ";" & _
                                                                "Jet OLEDB:Database Password=" & ";")
                ' Current valid module. Its commi drive the comma loop and its elements filter the
                ' saved element values.
                cdlDocConvModulo.cnnModulo.ConnectionString = ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                                                "Data Source=" & ClassMain.ModuloValido.percorsomodulovalutativo & ";" & _
                                                                "Jet OLEDB:Database Password=" & ";")
                ' conFileOrigine holds the working copy's path at this point, so every read below
                ' sees the columns added by CaricaTabelle.
                cdlDocOrigineSalvataggio.cnnSalvataggio.ConnectionString = ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                                                "Data Source=" & statoConversione.conFileOrigine & ";" & _
                                                                "Jet OLEDB:Database Password=" & ";")
                ' The destination file, freshly created from the template, receives every Update
                ' below.
                cdlDocConvSalvataggio.cnnSalvataggio.ConnectionString = ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                                                "Data Source=" & statoConversione.conFileDestinazione & ";" & _
                                                                "Jet OLEDB:Database Password=" & ";")

                'Carico tutti i dati nelle DataTable dei Datasets e li utilizzo per popolare il modlulo di salvataggio di destinazione
                cdlDocOrigineModulo.daSezioni.Fill(cdlDocOrigineModulo.dsModulo.Sezioni)
                ' Only Commi and ElementiCompilativi of these module tables are used later; the
                ' other fills load structure that the copy does not read.
                cdlDocOrigineModulo.daCapitoliCompilativi.Fill(cdlDocOrigineModulo.dsModulo.CapitoliCompilativi)
                cdlDocOrigineModulo.daCapitoliValutativi.Fill(cdlDocOrigineModulo.dsModulo.CapitoliValutativi)
                cdlDocOrigineModulo.daRequisitiCompilativi.Fill(cdlDocOrigineModulo.dsModulo.RequisitiCompilativi)
                cdlDocOrigineModulo.daRequisitiValutativi.Fill(cdlDocOrigineModulo.dsModulo.RequisitiValutativi)
                cdlDocOrigineModulo.daParagrafi.Fill(cdlDocOrigineModulo.dsModulo.Paragrafi)

                cdlDocConvModulo.daSezioni.Fill(cdlDocConvModulo.dsModulo.Sezioni)
                cdlDocConvModulo.daCapitoliCompilativi.Fill(cdlDocConvModulo.dsModulo.CapitoliCompilativi)
                cdlDocConvModulo.daCapitoliValutativi.Fill(cdlDocConvModulo.dsModulo.CapitoliValutativi)
                cdlDocConvModulo.daRequisitiCompilativi.Fill(cdlDocConvModulo.dsModulo.RequisitiCompilativi)
                cdlDocConvModulo.daRequisitiValutativi.Fill(cdlDocConvModulo.dsModulo.RequisitiValutativi)
                cdlDocConvModulo.daParagrafi.Fill(cdlDocConvModulo.dsModulo.Paragrafi)

                'Carico tutti i datai nelle DataTable dei Dataset dei commi e degli elementi,
                'e li utilizzo per inserire i dati nel documento convertito
                cdlDocOrigineModulo.daElementiCompilativi.Fill(cdlDocOrigineModulo.dsModulo.ElementiCompilativi)
                cdlDocOrigineModulo.daCommi.Fill(cdlDocOrigineModulo.dsModulo.Commi)
                cdlDocConvModulo.daElementiCompilativi.Fill(cdlDocConvModulo.dsModulo.ElementiCompilativi)
                ' Both Commi tables must be filled before the loop, because each current comma is
                ' looked up by code in the old module's table.
                cdlDocConvModulo.daCommi.Fill(cdlDocConvModulo.dsModulo.Commi)

                'Imposto i parametri della barra di avanzamento per visualizzare il processo di stampa
                ProgressBarOperazione.Minimum = 0
                ' In this function 13 increments come before the comma loop: one after loading,
                ' then one after each table from Copertine to FtVariabili. With 120 commi the bar
                ' reaches 133 of 135.
                ProgressBarOperazione.Maximum = cdlDocConvModulo.dsModulo.Commi.Count + 15

                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()

                ' Marks the start of the table copy in the log. This path copies Copertine first,
                ' which ConversioneDocumentoNew does not.
                Call ScriviLog("Conversione File")

                'Scarico i dati dal file convertito, lo sovrascrivo con il valido e poi vado a reinserire i dati esistenti
                'Carico le coppertine aziende
                cdlDocOrigineSalvataggio.dsSalvataggio.Copertine.Clear()
                ' Cover rows: five columns come from the working copy; the three below are set
                ' rather than read.
                cdlDocOrigineSalvataggio.daCopertine.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Copertine)
                Dim co As Integer
                Dim coRowIn As XSalvataggio.CopertineRow
                Dim coOutRowOut As XSalvataggio.CopertineRow
                For co = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Copertine.Count - 1
                    coRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Copertine.Item(co)
                    coOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Copertine.NewCopertineRow()
                    coOutRowOut.copAzienda = coRowIn.copAzienda
                    coOutRowOut.copCodice = coRowIn.copCodice
                    coOutRowOut.copFile = coRowIn.copFile
                    coOutRowOut.copPercorso = coRowIn.copPercorso
                    coOutRowOut.copTitolo = coRowIn.copTitolo
                    ' These three are the columns CaricaTabelle adds to Copertine. Their values
                    ' are not read from the copy; every destination row gets empty strings
                    ' instead.
                    coOutRowOut.immZoneFile = ""
                    coOutRowOut.testoStMisRi = ""
                    coOutRowOut.testoStPittIstr = ""
                    cdlDocConvSalvataggio.dsSalvataggio.Copertine.AddCopertineRow(coOutRowOut)
                    ' Each row is written with its own Update, and AcceptChanges leaves the table
                    ' unchanged for the next one.
                    cdlDocConvSalvataggio.daCopertine.Update(cdlDocConvSalvataggio.dsSalvataggio.Copertine)
                    cdlDocConvSalvataggio.dsSalvataggio.Copertine.AcceptChanges()
                Next

                'Carico i dati nelle table esistenti
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()
                cdlDocOrigineSalvataggio.dsSalvataggio.Intestazioni.Clear()
                ' Same Clear-then-Fill order as every table here, so only rows read now are
                ' copied. The seven header columns follow.
                cdlDocOrigineSalvataggio.daIntestazioni.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Intestazioni)
                Dim ri As Integer
                Dim riRowIn As XSalvataggio.IntestazioniRow
                Dim riOutRowOut As XSalvataggio.IntestazioniRow
                For ri = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Intestazioni.Count - 1
                    riRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Intestazioni.Item(ri)
                    riOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Intestazioni.NewIntestazioniRow()
                    riOutRowOut.intAzienda = riRowIn.intAzienda
                    riOutRowOut.intCodice = riRowIn.intCodice
                    riOutRowOut.intData = riRowIn.intData
                    riOutRowOut.intDocumentoNumero = riRowIn.intDocumentoNumero
                    riOutRowOut.intFile = riRowIn.intFile
                    riOutRowOut.intPercorso = riRowIn.intPercorso
                    riOutRowOut.intRevisioneNumero = riRowIn.intRevisioneNumero
                    cdlDocConvSalvataggio.dsSalvataggio.Intestazioni.AddIntestazioniRow(riOutRowOut)
                    cdlDocConvSalvataggio.daIntestazioni.Update(cdlDocConvSalvataggio.dsSalvataggio.Intestazioni)
                    cdlDocConvSalvataggio.dsSalvataggio.Intestazioni.AcceptChanges()
                Next
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()

                cdlDocOrigineSalvataggio.dsSalvataggio.Revisioni.Clear()
                ' Revisions, seven columns per row, copied from the working copy.
                cdlDocOrigineSalvataggio.daRevisioni.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Revisioni)
                Dim rv As Integer
                Dim rvRowIn As XSalvataggio.RevisioniRow
                Dim rvOutRowOut As XSalvataggio.RevisioniRow
                For rv = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Revisioni.Count - 1
                    rvRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Revisioni.Item(rv)
                    rvOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Revisioni.NewRevisioniRow()
                    rvOutRowOut.revApprovato = rvRowIn.revApprovato
                    rvOutRowOut.revData = rvRowIn.revData
                    rvOutRowOut.revNote = rvRowIn.revNote
                    rvOutRowOut.revNumero = rvRowIn.revNumero
                    rvOutRowOut.revOrdine = rvRowIn.revOrdine
                    rvOutRowOut.revPreparato = rvRowIn.revPreparato
                    rvOutRowOut.revVerificato = rvRowIn.revVerificato
                    cdlDocConvSalvataggio.dsSalvataggio.Revisioni.AddRevisioniRow(rvOutRowOut)
                    cdlDocConvSalvataggio.daRevisioni.Update(cdlDocConvSalvataggio.dsSalvataggio.Revisioni)
                    cdlDocConvSalvataggio.dsSalvataggio.Revisioni.AcceptChanges()
                Next
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()

                'Carico le Disposizioni dell'utente
                cdlDocOrigineSalvataggio.dsSalvataggio.Disposizioni.Clear()
                ' Disposizioni, Direttive and Norme share a four-column layout: ordering,
                ' reference, type and title.
                cdlDocOrigineSalvataggio.daDisposizioni.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Disposizioni)
                Dim di As Integer
                Dim diRowIn As XSalvataggio.DisposizioniRow
                Dim diOutRowOut As XSalvataggio.DisposizioniRow
                For di = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Disposizioni.Count - 1
                    diRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Disposizioni.Item(di)
                    diOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Disposizioni.NewDisposizioniRow()
                    diOutRowOut.disOrdine = diRowIn.disOrdine
                    diOutRowOut.disRiferimento = diRowIn.disRiferimento
                    diOutRowOut.disTipo = diRowIn.disTipo
                    diOutRowOut.disTitolo = diRowIn.disTitolo
                    cdlDocConvSalvataggio.dsSalvataggio.Disposizioni.AddDisposizioniRow(diOutRowOut)
                    cdlDocConvSalvataggio.daDisposizioni.Update(cdlDocConvSalvataggio.dsSalvataggio.Disposizioni)
                    cdlDocConvSalvataggio.dsSalvataggio.Disposizioni.AcceptChanges()
                Next
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()

                'Carico le Direttive dell'utente
                cdlDocOrigineSalvataggio.dsSalvataggio.Direttive.Clear()
                ' Same four-column copy as Disposizioni.
                cdlDocOrigineSalvataggio.daDirettive.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Direttive)
                Dim dr As Integer
                Dim drRowIn As XSalvataggio.DirettiveRow
                Dim drOutRowOut As XSalvataggio.DirettiveRow
                For dr = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Direttive.Count - 1
                    drRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Direttive.Item(dr)
                    drOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Direttive.NewDirettiveRow()
                    drOutRowOut.dirOrdine = drRowIn.dirOrdine
                    drOutRowOut.dirRiferimento = drRowIn.dirRiferimento
                    drOutRowOut.dirTipo = drRowIn.dirTipo
                    drOutRowOut.dirTitolo = drRowIn.dirTitolo
                    cdlDocConvSalvataggio.dsSalvataggio.Direttive.AddDirettiveRow(drOutRowOut)
                    cdlDocConvSalvataggio.daDirettive.Update(cdlDocConvSalvataggio.dsSalvataggio.Direttive)
                    cdlDocConvSalvataggio.dsSalvataggio.Direttive.AcceptChanges()
                Next
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()

                'Carico le norme dell'utente
                cdlDocOrigineSalvataggio.dsSalvataggio.Norme.Clear()
                ' Same four-column copy as the two tables above.
                cdlDocOrigineSalvataggio.daNorme.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Norme)
                Dim no As Integer
                Dim noRowIn As XSalvataggio.NormeRow
                Dim noOutRowOut As XSalvataggio.NormeRow
                For no = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Norme.Count - 1
                    noRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Norme.Item(no)
                    noOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Norme.NewNormeRow()
                    noOutRowOut.norOrdine = noRowIn.norOrdine
                    noOutRowOut.norRiferimento = noRowIn.norRiferimento
                    noOutRowOut.norTipo = noRowIn.norTipo
                    noOutRowOut.norTitolo = noRowIn.norTitolo
                    cdlDocConvSalvataggio.dsSalvataggio.Norme.AddNormeRow(noOutRowOut)
                    cdlDocConvSalvataggio.daNorme.Update(cdlDocConvSalvataggio.dsSalvataggio.Norme)
                    cdlDocConvSalvataggio.dsSalvataggio.Norme.AcceptChanges()
                Next
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()

                'Carico i documenti allegati
                cdlDocOrigineSalvataggio.dsSalvataggio.DocumentiAllegati.Clear()
                ' Attached documents, ten columns per row including SupA to SupE.
                cdlDocOrigineSalvataggio.daDocumentiAllegati.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.DocumentiAllegati)
                Dim dal As Integer
                Dim dalRowIn As XSalvataggio.DocumentiAllegatiRow
                Dim dalOutRowOut As XSalvataggio.DocumentiAllegatiRow
                For dal = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.DocumentiAllegati.Count - 1
                    dalRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.DocumentiAllegati.Item(dal)
                    dalOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.DocumentiAllegati.NewDocumentiAllegatiRow()
                    dalOutRowOut.dalDescrizione = dalRowIn.dalDescrizione
                    dalOutRowOut.dalFile = dalRowIn.dalFile
                    dalOutRowOut.dalNote = dalRowIn.dalNote
                    dalOutRowOut.dalOrdine = dalRowIn.dalOrdine
                    dalOutRowOut.dalPercorso = dalRowIn.dalPercorso
                    dalOutRowOut.dalSupA = dalRowIn.dalSupA
                    dalOutRowOut.dalSupB = dalRowIn.dalSupB
                    dalOutRowOut.dalSupC = dalRowIn.dalSupC
                    dalOutRowOut.dalSupD = dalRowIn.dalSupD
                    dalOutRowOut.dalSupE = dalRowIn.dalSupE
                    cdlDocConvSalvataggio.dsSalvataggio.DocumentiAllegati.AddDocumentiAllegatiRow(dalOutRowOut)
                    cdlDocConvSalvataggio.daDocumentiAllegati.Update(cdlDocConvSalvataggio.dsSalvataggio.DocumentiAllegati)
                    cdlDocConvSalvataggio.dsSalvataggio.DocumentiAllegati.AcceptChanges()
                Next
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()

                'Carico il to do
                cdlDocOrigineSalvataggio.dsSalvataggio.ToDo.Clear()
                ' To-do rows, fourteen columns each. Dates and state are carried as they are.
                cdlDocOrigineSalvataggio.daToDo.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ToDo)
                Dim tdl As Integer
                Dim tdlRowIn As XSalvataggio.ToDoRow
                Dim tdlOutRowOut As XSalvataggio.ToDoRow
                For tdl = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ToDo.Count - 1
                    tdlRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ToDo.Item(tdl)
                    tdlOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ToDo.NewToDoRow()
                    tdlOutRowOut.tdlAssegnatoA = tdlRowIn.tdlAssegnatoA
                    tdlOutRowOut.tdlDataCompletamento = tdlRowIn.tdlDataCompletamento
                    tdlOutRowOut.tdlDataInserimento = tdlRowIn.tdlDataInserimento
                    tdlOutRowOut.tdlDescrizione = tdlRowIn.tdlDescrizione
                    tdlOutRowOut.tdlInseritoDa = tdlRowIn.tdlInseritoDa
                    tdlOutRowOut.tdlNote = tdlRowIn.tdlNote
                    tdlOutRowOut.tdlOrdine = tdlRowIn.tdlOrdine
                    tdlOutRowOut.tdlStato = tdlRowIn.tdlStato
                    tdlOutRowOut.tdlSupA = tdlRowIn.tdlSupA
                    tdlOutRowOut.tdlSupB = tdlRowIn.tdlSupB
                    tdlOutRowOut.tdlSupC = tdlRowIn.tdlSupC
                    tdlOutRowOut.tdlSupD = tdlRowIn.tdlSupD
                    tdlOutRowOut.tdlSupE = tdlRowIn.tdlSupE
                    tdlOutRowOut.tdlTipologia = tdlRowIn.tdlTipologia
                    cdlDocConvSalvataggio.dsSalvataggio.ToDo.AddToDoRow(tdlOutRowOut)
                    cdlDocConvSalvataggio.daToDo.Update(cdlDocConvSalvataggio.dsSalvataggio.ToDo)
                    cdlDocConvSalvataggio.dsSalvataggio.ToDo.AcceptChanges()
                Next
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()

                'Carico tutte le variabili
                cdlDocOrigineSalvataggio.dsSalvataggio.Variabili.Clear()
                ' Variable name and value pairs; no check against the module is made.
                cdlDocOrigineSalvataggio.daVariabili.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.Variabili)
                Dim va As Integer
                Dim vaRowIn As XSalvataggio.VariabiliRow
                Dim vaOutRowOut As XSalvataggio.VariabiliRow
                For va = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.Variabili.Count - 1
                    vaRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.Variabili.Item(va)
                    vaOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.Variabili.NewVariabiliRow()
                    vaOutRowOut.varValore = vaRowIn.varValore
                    vaOutRowOut.varVariabile = vaRowIn.varVariabile
                    cdlDocConvSalvataggio.dsSalvataggio.Variabili.AddVariabiliRow(vaOutRowOut)
                    cdlDocConvSalvataggio.daVariabili.Update(cdlDocConvSalvataggio.dsSalvataggio.Variabili)
                    cdlDocConvSalvataggio.dsSalvataggio.Variabili.AcceptChanges()
                Next
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()

                'Carico gli ElementiCompilativi quelli esistenti e inserisco quelli mancanti come campi vuoti
                cdlDocOrigineSalvataggio.dsSalvataggio.ElementiCompilativi.Clear()
                ' All saved elements are loaded at once and then looked up by code from the
                ' current module's list.
                cdlDocOrigineSalvataggio.daElementiCompilativi.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ElementiCompilativi)
                Dim ecm As Integer
                Dim ecMRowIn As XModulo.ElementiCompilativiRow
                Dim ecsRowIn As XSalvataggio.ElementiCompilativiRow
                Dim ecOutRowOut As XSalvataggio.ElementiCompilativiRow
                ' The current module's element list decides what is kept. A saved value whose code
                ' the module no longer has is not copied, and a code new to the module gets no
                ' destination row here.
                For ecm = 0 To cdlDocConvModulo.dsModulo.ElementiCompilativi.Count - 1
                    ecMRowIn = cdlDocConvModulo.dsModulo.ElementiCompilativi.Item(ecm)
                    ' FindByecCodice is the typed primary-key lookup; it returns Nothing when the
                    ' code has no saved value.
                    ecsRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ElementiCompilativi.FindByecCodice(ecMRowIn.ecCodice)
                    If Not (ecsRowIn Is Nothing) Then
                        ecOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ElementiCompilativi.NewElementiCompilativiRow()
                        ecOutRowOut.ecCodice = ecsRowIn.ecCodice
                        ecOutRowOut.ecValore = ecsRowIn.ecValore
                        cdlDocConvSalvataggio.dsSalvataggio.ElementiCompilativi.AddElementiCompilativiRow(ecOutRowOut)
                        cdlDocConvSalvataggio.daElementiCompilativi.Update(cdlDocConvSalvataggio.dsSalvataggio.ElementiCompilativi)
                        cdlDocConvSalvataggio.dsSalvataggio.ElementiCompilativi.AcceptChanges()
                    End If
                Next
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()

                'Carico tutte le variabili dell'Analisi dei Rischi
                cdlDocOrigineSalvataggio.dsSalvataggio.ArVariabili.Clear()
                ' Risk-analysis variables, copied as name and value pairs.
                cdlDocOrigineSalvataggio.daArVariabili.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArVariabili)
                Dim ara As Integer
                Dim araRowIn As XSalvataggio.ArVariabiliRow
                Dim araOutRowOut As XSalvataggio.ArVariabiliRow
                For ara = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArVariabili.Count - 1
                    araRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArVariabili.Item(ara)
                    araOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArVariabili.NewArVariabiliRow()
                    araOutRowOut.arVarValore = araRowIn.arVarValore
                    araOutRowOut.arVarVariabile = araRowIn.arVarVariabile
                    cdlDocConvSalvataggio.dsSalvataggio.ArVariabili.AddArVariabiliRow(araOutRowOut)
                    cdlDocConvSalvataggio.daArVariabili.Update(cdlDocConvSalvataggio.dsSalvataggio.ArVariabili)
                    cdlDocConvSalvataggio.dsSalvataggio.ArVariabili.AcceptChanges()
                Next
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()


                'Carico tutte le variabili del Foglio Tecnico
                cdlDocOrigineSalvataggio.dsSalvataggio.FtVariabili.Clear()
                ' Technical-sheet variables, copied as name and value pairs.
                cdlDocOrigineSalvataggio.daFtVariabili.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.FtVariabili)
                Dim fta As Integer
                Dim ftaRowIn As XSalvataggio.FtVariabiliRow
                Dim ftaOutRowOut As XSalvataggio.FtVariabiliRow
                For fta = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.FtVariabili.Count - 1
                    ftaRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.FtVariabili.Item(fta)
                    ftaOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.FtVariabili.NewFtVariabiliRow()
                    ftaOutRowOut.ftVarValore = ftaRowIn.ftVarValore
                    ftaOutRowOut.ftVarVariabile = ftaRowIn.ftVarVariabile
                    cdlDocConvSalvataggio.dsSalvataggio.FtVariabili.AddFtVariabiliRow(ftaOutRowOut)
                    cdlDocConvSalvataggio.daFtVariabili.Update(cdlDocConvSalvataggio.dsSalvataggio.FtVariabili)
                    cdlDocConvSalvataggio.dsSalvataggio.FtVariabili.AcceptChanges()
                Next
                If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                System.Windows.Forms.Application.DoEvents()


                ' Becomes True at the first comma with a changed version, so the re-evaluation
                ' heading is logged only once, above the listed commi.
                Dim stampaStatoCriticitaTitolo As Boolean = False

                'Ciclo il Modulo Valutativo valido e vado a prendere tutti i suoi Commi
                Dim co2 As Integer
                Dim co2MRowIn As XModulo.CommiRow
                Dim co2DRowIn As XModulo.CommiRow
                Dim codCodice As String
                ' Walks the current module's commi, advancing the bar by one for each. A comma
                ' that exists only in the old module is never visited, so its saved data are left
                ' out.
                For co2 = 0 To cdlDocConvModulo.dsModulo.Commi.Count - 1

                    'Verifico se il comma è presente nel Modulo Valutativo da Convertire
                    If esitoConversione <> "" Or statoConversione.conEsecuzioneConversioneInCorsoAnnullata = True Then Return esitoConversione
                    ProgressBarOperazione.Value = ProgressBarOperazione.Value + 1
                    System.Windows.Forms.Application.DoEvents()
                    co2MRowIn = cdlDocConvModulo.dsModulo.Commi.Item(co2)
                    ' Nothing is returned when this comma code does not exist in the old module;
                    ' such a comma gets no saved data.
                    co2DRowIn = cdlDocOrigineModulo.dsModulo.Commi.FindBycomCodice(co2MRowIn.comCodice)
                    codCodice = co2MRowIn.comCodice

                    ' Commi in both modules get data. The three assisted-evaluation tables are
                    ' copied only when comVersione matches in both modules; with a different
                    ' version they are skipped and the comma is listed in the log.
                    If Not (co2DRowIn Is Nothing) Then

                        'Verifico che il comma non abbia subito modifiche nella Valutazione Assistita,
                        'In questo caso se c'erano importi li tolgo dal documento convertito e inserisco
                        'Elementi Vuoti.
                        If co2MRowIn.comVersione = co2DRowIn.comVersione Then

                            'Carico le variabili della Valutazione Assistita dell'Analisi dei Rischi
                            cdlDocOrigineSalvataggio.dsSalvataggio.ArVAElementi.Clear()
                            ' The comma code is the adapter's query parameter, so Fill loads only
                            ' this comma's rows. The Clear before it stops the previous comma's
                            ' rows from being copied again.
                            cdlDocOrigineSalvataggio.daArVAElementiComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                            cdlDocOrigineSalvataggio.daArVAElementiComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArVAElementi)
                            Dim vae As Integer
                            Dim vaeRowIn As XSalvataggio.ArVAElementiRow
                            Dim vaeOutRowOut As XSalvataggio.ArVAElementiRow
                            For vae = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArVAElementi.Count - 1
                                vaeRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArVAElementi.Item(vae)
                                vaeOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArVAElementi.NewArVAElementiRow()
                                vaeOutRowOut.comCodice = vaeRowIn.comCodice
                                vaeOutRowOut.evId = vaeRowIn.evId
                                vaeOutRowOut.vaeRisultato = vaeRowIn.vaeRisultato
                                cdlDocConvSalvataggio.dsSalvataggio.ArVAElementi.AddArVAElementiRow(vaeOutRowOut)
                                cdlDocConvSalvataggio.daArVAElementi.Update(cdlDocConvSalvataggio.dsSalvataggio.ArVAElementi)
                                cdlDocConvSalvataggio.dsSalvataggio.ArVAElementi.AcceptChanges()
                            Next
                            cdlDocOrigineSalvataggio.dsSalvataggio.ArVARisposte.Clear()
                            ' Answers of the assisted evaluation for this comma, loaded with the
                            ' same parameter.
                            cdlDocOrigineSalvataggio.daArVARisposteComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                            cdlDocOrigineSalvataggio.daArVARisposteComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArVARisposte)
                            Dim var As Integer
                            Dim varRowIn As XSalvataggio.ArVARisposteRow
                            Dim varOutRowOut As XSalvataggio.ArVARisposteRow
                            For var = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArVARisposte.Count - 1
                                varRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArVARisposte.Item(var)
                                varOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArVARisposte.NewArVARisposteRow()
                                varOutRowOut.comCodice = varRowIn.comCodice
                                varOutRowOut.emId = varRowIn.emId
                                varOutRowOut.evId = varRowIn.evId
                                varOutRowOut.rmId = varRowIn.rmId
                                varOutRowOut.varStato = varRowIn.varStato
                                cdlDocConvSalvataggio.dsSalvataggio.ArVARisposte.AddArVARisposteRow(varOutRowOut)
                                cdlDocConvSalvataggio.daArVARisposte.Update(cdlDocConvSalvataggio.dsSalvataggio.ArVARisposte)
                                cdlDocConvSalvataggio.dsSalvataggio.ArVARisposte.AcceptChanges()
                            Next
                            cdlDocOrigineSalvataggio.dsSalvataggio.ArVASequenza.Clear()
                            ' Answer sequence for this comma; this is the last table that depends
                            ' on an unchanged comma version.
                            cdlDocOrigineSalvataggio.daArVASequenzaComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                            cdlDocOrigineSalvataggio.daArVASequenzaComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArVASequenza)
                            Dim vas As Integer
                            Dim vasRowIn As XSalvataggio.ArVASequenzaRow
                            Dim vasOutRowOut As XSalvataggio.ArVASequenzaRow
                            For vas = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArVASequenza.Count - 1
                                vasRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArVASequenza.Item(vas)
                                vasOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArVASequenza.NewArVASequenzaRow()
                                vasOutRowOut.comCodice = vasRowIn.comCodice
                                vasOutRowOut.evId = vasRowIn.evId
                                vasOutRowOut.vasNumero = vasRowIn.vasNumero
                                cdlDocConvSalvataggio.dsSalvataggio.ArVASequenza.AddArVASequenzaRow(vasOutRowOut)
                                cdlDocConvSalvataggio.daArVASequenza.Update(cdlDocConvSalvataggio.dsSalvataggio.ArVASequenza)
                                cdlDocConvSalvataggio.dsSalvataggio.ArVASequenza.AcceptChanges()
                            Next

                        Else
                            ' A comma with a changed version keeps the data copied below, but
                            ' loses its assisted-evaluation rows; it is listed for re-evaluation.
                            If stampaStatoCriticitaTitolo = False Then
                                stampaStatoCriticitaTitolo = True
                                Call ScriviLog("Elenco Commi, da rivalutare, che hanno subito modifiche nella Valutazione Assistita dell'Analisi dei Rischi:")
                            End If
                            ' Produces a log line such as 'Sezione 2 Requisito 5 Comma 3', with
                            ' the numbers taken from the current module's row.
                            Call ScriviLog("Sezione " & co2MRowIn.sezNumero.ToString & _
                                           " Requisito " & co2MRowIn.rvNumero.ToString & _
                                           " Comma " & co2MRowIn.comNumero.ToString)

                        End If

                        'Carico le variabili della Scheda di Valutazione dell'Analisi dei Rischi
                        cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazioneAssistita.Clear()
                        ' Copied for every comma in both modules, whatever its version, like every
                        ' table from here to the end of the loop.
                        cdlDocOrigineSalvataggio.daArValutazioneAssistitaComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daArValutazioneAssistitaComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazioneAssistita)
                        Dim ara3ass As Integer
                        Dim ara3assRowIn As XSalvataggio.ArValutazioneAssistitaRow
                        Dim ara3assOutRowOut As XSalvataggio.ArValutazioneAssistitaRow
                        For ara3ass = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazioneAssistita.Count - 1
                            ara3assRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazioneAssistita.Item(ara3ass)
                            ara3assOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArValutazioneAssistita.NewArValutazioneAssistitaRow()
                            ara3assOutRowOut.araCO = ara3assRowIn.araCO
                            ara3assOutRowOut.araNA = ara3assRowIn.araNA
                            ara3assOutRowOut.araNC = ara3assRowIn.araNC
                            ara3assOutRowOut.araRisultato = ara3assRowIn.araRisultato
                            ara3assOutRowOut.araStato = ara3assRowIn.araStato
                            ara3assOutRowOut.comCodice = ara3assRowIn.comCodice
                            cdlDocConvSalvataggio.dsSalvataggio.ArValutazioneAssistita.AddArValutazioneAssistitaRow(ara3assOutRowOut)
                            cdlDocConvSalvataggio.daArValutazioneAssistita.Update(cdlDocConvSalvataggio.dsSalvataggio.ArValutazioneAssistita)
                            cdlDocConvSalvataggio.dsSalvataggio.ArValutazioneAssistita.AcceptChanges()
                        Next

                        cdlDocOrigineSalvataggio.dsSalvataggio.ArCriticita.Clear()
                        ' Hazard rows for this comma. This table is copied only in this function,
                        ' and the patched copy already carries the ten columns added by
                        ' CaricaTabelle.
                        cdlDocOrigineSalvataggio.daArCriticitaComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daArCriticitaComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArCriticita)
                        Dim ara2 As Integer
                        Dim ara2RowIn As XSalvataggio.ArCriticitaRow
                        Dim ara2OutRowOut As XSalvataggio.ArCriticitaRow
                        For ara2 = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArCriticita.Count - 1
                            ara2RowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArCriticita.Item(ara2)
                            ara2OutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArCriticita.NewArCriticitaRow()
                            ara2OutRowOut.arcClasseCl = ara2RowIn.arcClasseCl
                            ara2OutRowOut.arcCommenti = ara2RowIn.arcCommenti
                            ara2OutRowOut.arcEvitabilitaAv = ara2RowIn.arcEvitabilitaAv
                            ara2OutRowOut.arcFrequenzaFr = ara2RowIn.arcFrequenzaFr
                            ara2OutRowOut.arcGravitaSe = ara2RowIn.arcGravitaSe
                            ara2OutRowOut.arcId = ara2RowIn.arcId
                            ara2OutRowOut.arcMisureSicurezza = ara2RowIn.arcMisureSicurezza
                            ' The null test comes first, so a DBNull note becomes an empty string
                            ' in the destination instead of being read through the typed getter.
                            If ara2RowIn.IsarcNoteNull Then
                                ara2OutRowOut.arcNote = ""
                            Else
                                ara2OutRowOut.arcNote = ara2RowIn.arcNote
                            End If
                            ' Same handling for the numeric note: a DBNull becomes 0.
                            If ara2RowIn.IsarcNoteNumNull Then
                                ara2OutRowOut.arcNoteNum = 0
                            Else
                                ara2OutRowOut.arcNoteNum = ara2RowIn.arcNoteNum
                            End If
                            ara2OutRowOut.arcOrdine = ara2RowIn.arcOrdine
                            ara2OutRowOut.arcPericolo = ara2RowIn.arcPericolo
                            ara2OutRowOut.arcPerNo = ara2RowIn.arcPerNo
                            ara2OutRowOut.arcProbabilitaPr = ara2RowIn.arcProbabilitaPr
                            ara2OutRowOut.arcRischiResidui = ara2RowIn.arcRischiResidui
                            ara2OutRowOut.arcRischiResiduiCommento = ara2RowIn.arcRischiResiduiCommento
                            ara2OutRowOut.arcSerNo = ara2RowIn.arcSerNo
                            ara2OutRowOut.arcSicurezzaAdeguata = ara2RowIn.arcSicurezzaAdeguata
                            ara2OutRowOut.comCodice = ara2RowIn.comCodice

                            'Compilo con valore vuoto i campi nuovi
                            ara2OutRowOut.arcModelli = ""
                            ' With arcModelli just above, these are the ten columns CaricaTabelle
                            ' adds to ArCriticita. Their values are not read from the copy; each
                            ' destination row starts them as empty strings.
                            ara2OutRowOut.arcRid1 = ""
                            ara2OutRowOut.arcRid1Imm = ""
                            ara2OutRowOut.arcRid2 = ""
                            ara2OutRowOut.arcRid2Imm = ""
                            ara2OutRowOut.arcRid3 = ""
                            ara2OutRowOut.arcRid3Imm = ""
                            ara2OutRowOut.arcPitt = ""
                            ara2OutRowOut.arcOperazioni = ""
                            ara2OutRowOut.arcIstrPitt = ""

                            ' Every remaining column, including the In, Out, Pl and Sil variants
                            ' and the spare TempInt and TempStr fields, is copied without a null
                            ' test.
                            ara2OutRowOut.arcClasseClColoreIn = ara2RowIn.arcClasseClColoreIn
                            ara2OutRowOut.arcClasseClColoreOut = ara2RowIn.arcClasseClColoreOut
                            ara2OutRowOut.arcClasseClColorePl = ara2RowIn.arcClasseClColorePl
                            ara2OutRowOut.arcClasseClColoreSil = ara2RowIn.arcClasseClColoreSil
                            ara2OutRowOut.arcClasseClDescrizioneIn = ara2RowIn.arcClasseClDescrizioneIn
                            ara2OutRowOut.arcClasseClDescrizioneOut = ara2RowIn.arcClasseClDescrizioneOut
                            ara2OutRowOut.arcClasseClDescrizionePl = ara2RowIn.arcClasseClDescrizionePl
                            ara2OutRowOut.arcClasseClDescrizioneSil = ara2RowIn.arcClasseClDescrizioneSil
                            ara2OutRowOut.arcClasseClIn = ara2RowIn.arcClasseClIn
                            ara2OutRowOut.arcClasseClOut = ara2RowIn.arcClasseClOut
                            ara2OutRowOut.arcClasseClPl = ara2RowIn.arcClasseClPl
                            ara2OutRowOut.arcClasseClSil = ara2RowIn.arcClasseClSil
                            ara2OutRowOut.arcFasiDiVita = ara2RowIn.arcFasiDiVita
                            ara2OutRowOut.arcLocazionePericolo = ara2RowIn.arcLocazionePericolo
                            ara2OutRowOut.arcPersoneEsposte = ara2RowIn.arcPersoneEsposte
                            ara2OutRowOut.arcEvitabilitaAvIn = ara2RowIn.arcEvitabilitaAvIn
                            ara2OutRowOut.arcFrequenzaFrIn = ara2RowIn.arcFrequenzaFrIn
                            ara2OutRowOut.arcGravitaSeIn = ara2RowIn.arcGravitaSeIn
                            ara2OutRowOut.arcProbabilitaPrIn = ara2RowIn.arcProbabilitaPrIn
                            ara2OutRowOut.arcEvitabilitaAvOut = ara2RowIn.arcEvitabilitaAvOut
                            ara2OutRowOut.arcFrequenzaFrOut = ara2RowIn.arcFrequenzaFrOut
                            ara2OutRowOut.arcGravitaSeOut = ara2RowIn.arcGravitaSeOut
                            ara2OutRowOut.arcProbabilitaPrOut = ara2RowIn.arcProbabilitaPrOut
                            ara2OutRowOut.arcEvitabilitaAvPl = ara2RowIn.arcEvitabilitaAvPl
                            ara2OutRowOut.arcFrequenzaFrPl = ara2RowIn.arcFrequenzaFrPl
                            ara2OutRowOut.arcGravitaSePl = ara2RowIn.arcGravitaSePl
                            ara2OutRowOut.arcProbabilitaPrPl = ara2RowIn.arcProbabilitaPrPl
                            ara2OutRowOut.arcEvitabilitaAvSil = ara2RowIn.arcEvitabilitaAvSil
                            ara2OutRowOut.arcFrequenzaFrSil = ara2RowIn.arcFrequenzaFrSil
                            ara2OutRowOut.arcGravitaSeSil = ara2RowIn.arcGravitaSeSil
                            ara2OutRowOut.arcProbabilitaPrSil = ara2RowIn.arcProbabilitaPrSil
                            ara2OutRowOut.arcTempIntA = ara2RowIn.arcTempIntA
                            ara2OutRowOut.arcTempIntB = ara2RowIn.arcTempIntB
                            ara2OutRowOut.arcTempIntC = ara2RowIn.arcTempIntC
                            ara2OutRowOut.arcTempIntD = ara2RowIn.arcTempIntD
                            ara2OutRowOut.arcTempIntE = ara2RowIn.arcTempIntE
                            ara2OutRowOut.arcTempStrA = ara2RowIn.arcTempStrA
                            ara2OutRowOut.arcTempStrB = ara2RowIn.arcTempStrB
                            ara2OutRowOut.arcTempStrC = ara2RowIn.arcTempStrC
                            ara2OutRowOut.arcTempStrD = ara2RowIn.arcTempStrD
                            ara2OutRowOut.arcTempStrE = ara2RowIn.arcTempStrE

                            ' Each hazard row is written as soon as it is built, as for every
                            ' other table.
                            cdlDocConvSalvataggio.dsSalvataggio.ArCriticita.AddArCriticitaRow(ara2OutRowOut)
                            cdlDocConvSalvataggio.daArCriticita.Update(cdlDocConvSalvataggio.dsSalvataggio.ArCriticita)
                            cdlDocConvSalvataggio.dsSalvataggio.ArCriticita.AcceptChanges()
                        Next
                        cdlDocOrigineSalvataggio.dsSalvataggio.ArCriticitaTipologia.Clear()
                        ' Hazard-type rows for this comma: type and comma code.
                        cdlDocOrigineSalvataggio.daArCriticitaTipologiaComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daArCriticitaTipologiaComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArCriticitaTipologia)
                        Dim act2 As Integer
                        Dim act2RowIn As XSalvataggio.ArCriticitaTipologiaRow
                        Dim act2OutRowOut As XSalvataggio.ArCriticitaTipologiaRow
                        For act2 = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArCriticitaTipologia.Count - 1
                            act2RowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArCriticitaTipologia.Item(act2)
                            act2OutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArCriticitaTipologia.NewArCriticitaTipologiaRow()
                            act2OutRowOut.actTipo = act2RowIn.actTipo
                            act2OutRowOut.comCodice = act2RowIn.comCodice
                            cdlDocConvSalvataggio.dsSalvataggio.ArCriticitaTipologia.AddArCriticitaTipologiaRow(act2OutRowOut)
                            cdlDocConvSalvataggio.daArCriticitaTipologia.Update(cdlDocConvSalvataggio.dsSalvataggio.ArCriticitaTipologia)
                            cdlDocConvSalvataggio.dsSalvataggio.ArCriticitaTipologia.AcceptChanges()
                        Next
                        cdlDocOrigineSalvataggio.dsSalvataggio.ArImmagini.Clear()
                        ' Images for this comma: caption, file, id, order, path and comma code.
                        cdlDocOrigineSalvataggio.daArImmaginiComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daArImmaginiComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArImmagini)
                        Dim ar3i As Integer
                        Dim ar3iRowIn As XSalvataggio.ArImmaginiRow
                        Dim ar3iOutRowOut As XSalvataggio.ArImmaginiRow
                        For ar3i = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArImmagini.Count - 1
                            ar3iRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArImmagini.Item(ar3i)
                            ar3iOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArImmagini.NewArImmaginiRow()
                            ar3iOutRowOut.ariDidascalia = ar3iRowIn.ariDidascalia
                            ar3iOutRowOut.ariFile = ar3iRowIn.ariFile
                            ar3iOutRowOut.ariId = ar3iRowIn.ariId
                            ar3iOutRowOut.ariOrdine = ar3iRowIn.ariOrdine
                            ar3iOutRowOut.ariPercorso = ar3iRowIn.ariPercorso
                            ar3iOutRowOut.comCodice = ar3iRowIn.comCodice
                            cdlDocConvSalvataggio.dsSalvataggio.ArImmagini.AddArImmaginiRow(ar3iOutRowOut)
                            cdlDocConvSalvataggio.daArImmagini.Update(cdlDocConvSalvataggio.dsSalvataggio.ArImmagini)
                            cdlDocConvSalvataggio.dsSalvataggio.ArImmagini.AcceptChanges()

                        Next
                        cdlDocOrigineSalvataggio.dsSalvataggio.ArRiepilogo.Clear()
                        ' Summary rows for this comma, including the exclusion and override
                        ' fields.
                        cdlDocOrigineSalvataggio.daArRiepilogoComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daArRiepilogoComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArRiepilogo)
                        Dim ar2r As Integer
                        Dim ar2Rrow As XSalvataggio.ArRiepilogoRow
                        Dim ar2ROutRow As XSalvataggio.ArRiepilogoRow
                        For ar2r = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArRiepilogo.Count - 1
                            ar2Rrow = cdlDocOrigineSalvataggio.dsSalvataggio.ArRiepilogo.Item(ar2r)
                            ar2ROutRow = cdlDocConvSalvataggio.dsSalvataggio.ArRiepilogo.NewArRiepilogoRow()
                            ar2ROutRow.arrEsclusioneVA = ar2Rrow.arrEsclusioneVA
                            ar2ROutRow.arrForzatura = ar2Rrow.arrForzatura
                            ar2ROutRow.arrRisultato = ar2Rrow.arrRisultato
                            ar2ROutRow.arrStato = ar2Rrow.arrStato
                            ar2ROutRow.comCodice = ar2Rrow.comCodice
                            cdlDocConvSalvataggio.dsSalvataggio.ArRiepilogo.AddArRiepilogoRow(ar2ROutRow)
                            cdlDocConvSalvataggio.daArRiepilogo.Update(cdlDocConvSalvataggio.dsSalvataggio.ArRiepilogo)
                            cdlDocConvSalvataggio.dsSalvataggio.ArRiepilogo.AcceptChanges()
                        Next


                        cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazione.Clear()
                        ' Evaluation rows for this comma, with CO, NA and NC.
                        cdlDocOrigineSalvataggio.daArValutazioneComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daArValutazioneComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazione)
                        Dim ar2v As Integer
                        Dim ar2vRowIn As XSalvataggio.ArValutazioneRow
                        Dim ar2vOutRowOut As XSalvataggio.ArValutazioneRow
                        For ar2v = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazione.Count - 1
                            ar2vRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.ArValutazione.Item(ar2v)
                            ar2vOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.ArValutazione.NewArValutazioneRow()
                            ar2vOutRowOut.arvCO = ar2vRowIn.arvCO
                            ar2vOutRowOut.arvId = ar2vRowIn.arvId
                            ar2vOutRowOut.arvNA = ar2vRowIn.arvNA
                            ar2vOutRowOut.arvNC = ar2vRowIn.arvNC
                            ar2vOutRowOut.arvOrdine = ar2vRowIn.arvOrdine
                            ar2vOutRowOut.comCodice = ar2vRowIn.comCodice
                            cdlDocConvSalvataggio.dsSalvataggio.ArValutazione.AddArValutazioneRow(ar2vOutRowOut)
                            cdlDocConvSalvataggio.daArValutazione.Update(cdlDocConvSalvataggio.dsSalvataggio.ArValutazione)
                            cdlDocConvSalvataggio.dsSalvataggio.ArValutazione.AcceptChanges()
                        Next

                        'Carico le variabili del Foglio Tecnico
                        cdlDocOrigineSalvataggio.dsSalvataggio.FtAllegati.Clear()
                        ' Technical-sheet attachments for this comma: eight columns each.
                        cdlDocOrigineSalvataggio.daFtAllegatiComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daFtAllegatiComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.FtAllegati)
                        Dim fta2u As Integer
                        Dim fta2uRowIn As XSalvataggio.FtAllegatiRow
                        Dim fta2uOutRowOut As XSalvataggio.FtAllegatiRow
                        For fta2u = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.FtAllegati.Count - 1
                            fta2uRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.FtAllegati.Item(fta2u)
                            fta2uOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.FtAllegati.NewFtAllegatiRow()
                            fta2uOutRowOut.comCodice = fta2uRowIn.comCodice
                            fta2uOutRowOut.ftaCollocazione = fta2uRowIn.ftaCollocazione
                            fta2uOutRowOut.ftaContenuto = fta2uRowIn.ftaContenuto
                            fta2uOutRowOut.ftaDenominazione = fta2uRowIn.ftaDenominazione
                            fta2uOutRowOut.ftaId = fta2uRowIn.ftaId
                            fta2uOutRowOut.ftaIdentificativo = fta2uRowIn.ftaIdentificativo
                            fta2uOutRowOut.ftaNumero = fta2uRowIn.ftaNumero
                            fta2uOutRowOut.ftaOrdine = fta2uRowIn.ftaOrdine
                            cdlDocConvSalvataggio.dsSalvataggio.FtAllegati.AddFtAllegatiRow(fta2uOutRowOut)
                            cdlDocConvSalvataggio.daFtAllegati.Update(cdlDocConvSalvataggio.dsSalvataggio.FtAllegati)
                            cdlDocConvSalvataggio.dsSalvataggio.FtAllegati.AcceptChanges()
                        Next
                        cdlDocOrigineSalvataggio.dsSalvataggio.FtImmagini.Clear()
                        ' Technical-sheet images for this comma.
                        cdlDocOrigineSalvataggio.daFtImmaginiComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daFtImmaginiComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.FtImmagini)
                        Dim fti2u As Integer
                        Dim fti2uRowIn As XSalvataggio.FtImmaginiRow
                        Dim fti2uOutRowOut As XSalvataggio.FtImmaginiRow
                        For fti2u = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.FtImmagini.Count - 1
                            fti2uRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.FtImmagini.Item(fti2u)
                            fti2uOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.FtImmagini.NewFtImmaginiRow()
                            fti2uOutRowOut.ftiDidascalia = fti2uRowIn.ftiDidascalia
                            fti2uOutRowOut.ftiFile = fti2uRowIn.ftiFile
                            fti2uOutRowOut.ftiId = fti2uRowIn.ftiId
                            fti2uOutRowOut.ftiOrdine = fti2uRowIn.ftiOrdine
                            fti2uOutRowOut.ftiPercorso = fti2uRowIn.ftiPercorso
                            fti2uOutRowOut.comCodice = fti2uRowIn.comCodice
                            cdlDocConvSalvataggio.dsSalvataggio.FtImmagini.AddFtImmaginiRow(fti2uOutRowOut)
                            cdlDocConvSalvataggio.daFtImmagini.Update(cdlDocConvSalvataggio.dsSalvataggio.FtImmagini)
                            cdlDocConvSalvataggio.dsSalvataggio.FtImmagini.AcceptChanges()
                        Next
                        cdlDocOrigineSalvataggio.dsSalvataggio.FtRiepilogo.Clear()
                        ' Technical-sheet summary: result, state and comma code.
                        cdlDocOrigineSalvataggio.daFtRiepilogoComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daFtRiepilogoComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.FtRiepilogo)
                        Dim ftr2u As Integer
                        Dim ftr2uRowIn As XSalvataggio.FtRiepilogoRow
                        Dim ftr2uOutRowOut As XSalvataggio.FtRiepilogoRow
                        For ftr2u = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.FtRiepilogo.Count - 1
                            ftr2uRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.FtRiepilogo.Item(ftr2u)
                            ftr2uOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.FtRiepilogo.NewFtRiepilogoRow()
                            ftr2uOutRowOut.ftrRisultato = ftr2uRowIn.ftrRisultato
                            ftr2uOutRowOut.ftrStato = ftr2uRowIn.ftrStato
                            ftr2uOutRowOut.comCodice = ftr2uRowIn.comCodice
                            cdlDocConvSalvataggio.dsSalvataggio.FtRiepilogo.AddFtRiepilogoRow(ftr2uOutRowOut)
                            cdlDocConvSalvataggio.daFtRiepilogo.Update(cdlDocConvSalvataggio.dsSalvataggio.FtRiepilogo)
                            cdlDocConvSalvataggio.dsSalvataggio.FtRiepilogo.AcceptChanges()

                        Next
                        cdlDocOrigineSalvataggio.dsSalvataggio.FtValutazione.Clear()
                        ' Technical-sheet evaluation rows; this is the last table handled for each
                        ' comma.
                        cdlDocOrigineSalvataggio.daFtValutazioneComCodice.SelectCommand.Parameters.Item("comCodice").Value = codCodice
                        cdlDocOrigineSalvataggio.daFtValutazioneComCodice.Fill(cdlDocOrigineSalvataggio.dsSalvataggio.FtValutazione)
                        Dim ftv2u As Integer
                        Dim ftv2uRowIn As XSalvataggio.FtValutazioneRow
                        Dim ftv2uOutRowOut As XSalvataggio.FtValutazioneRow
                        For ftv2u = 0 To cdlDocOrigineSalvataggio.dsSalvataggio.FtValutazione.Count - 1
                            ftv2uRowIn = cdlDocOrigineSalvataggio.dsSalvataggio.FtValutazione.Item(ftv2u)
                            ftv2uOutRowOut = cdlDocConvSalvataggio.dsSalvataggio.FtValutazione.NewFtValutazioneRow()
                            ftv2uOutRowOut.ftvCO = ftv2uRowIn.ftvCO
                            ftv2uOutRowOut.ftvEC = ftv2uRowIn.ftvEC
                            ftv2uOutRowOut.ftvId = ftv2uRowIn.ftvId
                            ftv2uOutRowOut.ftvMA = ftv2uRowIn.ftvMA
                            ftv2uOutRowOut.ftvOrdine = ftv2uRowIn.ftvOrdine
                            ftv2uOutRowOut.comCodice = ftv2uRowIn.comCodice
                            cdlDocConvSalvataggio.dsSalvataggio.FtValutazione.AddFtValutazioneRow(ftv2uOutRowOut)
                            cdlDocConvSalvataggio.daFtValutazione.Update(cdlDocConvSalvataggio.dsSalvataggio.FtValutazione)
                            cdlDocConvSalvataggio.dsSalvataggio.FtValutazione.AcceptChanges()
                        Next

                    End If

                Next

            End If

            ' A version-8 file needs no rebuild. CaricaTabelle only relabelled the copy's software
            ' as VF5, and that copy becomes the destination.
            If moduloSalvataggio.versione = 8 Then
                ' Overwrites the destination. This happens after the copy was patched, so the
                ' result carries the VF5 value.
                IO.File.Copy(statoConversione.conFileOrigine, statoConversione.conFileDestinazione, True)
            End If

            'Elmino il file temporaneo
            IO.File.Delete(statoConversione.conFileOrigine)

        Catch ex As Exception
            ' Any exception, including the one CaricaTabelle rethrows after its message box, ends
            ' here with one generic message.
            esitoConversione = "Si è verificato un errore non previsto durante il processo di Conversione"
        Finally
            ' The working copy is removed on every outcome, and the user's path is put back so a
            ' later run starts again from the file the user picked.
            If statoConversione.conFileOrigine <> fileOrigineUtente Then
                Try
                    ' Exists is tested first because, on the normal path, the working copy has
                    ' already been deleted just above.
                    If IO.File.Exists(statoConversione.conFileOrigine) Then IO.File.Delete(statoConversione.conFileOrigine)
                Catch ex As Exception
                End Try
                statoConversione.conFileOrigine = fileOrigineUtente
            End If
        End Try

        Return esitoConversione
    End Function
    ''' <summary>
    ''' Called first in AvviaProcessoConversione. It raises the in-progress flag that blocks
    ''' closing, clears any earlier cancel request, leaves only the cancel button enabled among the
    ''' run controls, empties the log and resets the bar.
    ''' </summary>
    Private Sub StatoUIAvviaConversione()
        Try
            statoConversione.conEsecuzioneConversioneInCorso = True
            ' Cleared here so a cancel click left over from an earlier run does not stop this one
            ' at its first guard.
            statoConversione.conEsecuzioneConversioneInCorsoAnnullata = False

            btnAnnulla.Enabled = False
            btnIndietro.Enabled = False
            btnAvviaOperazione.Enabled = False
            btnAnnullaOperazione.Enabled = True
            txtLog.Text = ""
            ' The conversion adds 1 per step starting from this 0; the Maximum it sets later is
            ' sized for that count.
            ProgressBarOperazione.Value = 0
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Used for every stop other than success: failed checks, an error message, a cancel or an
    ''' exception. It clears both flags so closing works again, and re-enables Annulla, Indietro and
    ''' Start so the user can fix the paths and retry.
    ''' </summary>
    Private Sub StatoUIFermaConversione()
        Try
            statoConversione.conEsecuzioneConversioneInCorso = False
            statoConversione.conEsecuzioneConversioneInCorsoAnnullata = False

            btnAnnulla.Enabled = True
            btnIndietro.Enabled = True
            btnAvviaOperazione.Enabled = True
            btnAnnullaOperazione.Enabled = False
            ProgressBarOperazione.Value = 0
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Ends a successful run. Only Fine stays enabled, so the wizard cannot be run again or
    ''' navigated, and the bar returns to 0.
    ''' </summary>
    Private Sub StatoUIFineConversione()
        Try
            statoConversione.conEsecuzioneConversioneInCorso = False
            statoConversione.conEsecuzioneConversioneInCorsoAnnullata = False

            btnAnnulla.Enabled = False
            btnIndietro.Enabled = False
            btnAvviaOperazione.Enabled = False
            btnAnnullaOperazione.Enabled = False
            btnFine.Enabled = True

            ProgressBarOperazione.Value = 0
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Collects every failed path check into one string, each message preceded by a NewLine, so a
    ''' non-empty result starts with a line break. An empty result lets the run go on. For example,
    ''' two empty paths give two messages and no comparison.
    ''' </summary>
    Private Function ControlloElementiConversione() As String
        ControlloElementiConversione = ""
        Try


            If statoConversione.conFileOrigine = "" Then ControlloElementiConversione = ControlloElementiConversione & System.Environment.NewLine & "Si è verificato un errore durante il processo, non è stato selezionato il file da convertire"
            If statoConversione.conFileDestinazione = "" Then ControlloElementiConversione = ControlloElementiConversione & System.Environment.NewLine & "Si è verificato un errore durante il processo, non è stato selezionato il file convertito da salvare"
            If statoConversione.conFileOrigine <> "" Then
                ' ClassMain.FileExist checks again at run time, since the file may have been moved
                ' or removed after it was picked.
                If ClassMain.FileExist(statoConversione.conFileOrigine) = False Then ControlloElementiConversione = ControlloElementiConversione & System.Environment.NewLine & "Si è verificato un errore durante il processo, il file selezionato per la conversione non è stato trovato"
            End If
            ' The source and destination comparison runs only when both paths are set and no
            ' earlier check has added a message.
            If statoConversione.conFileOrigine <> "" And statoConversione.conFileDestinazione <> "" And ControlloElementiConversione = "" Then
                If statoConversione.conFileOrigine = statoConversione.conFileDestinazione Then ControlloElementiConversione = ControlloElementiConversione & System.Environment.NewLine & "Si è verificato un errore durante il processo, il file selezionato per la conversione corrisponde al file da corvertire"
            End If


        Catch ex As Exception
            ' A failure during the checks appends its own message, so the caller still sees a
            ' non-empty result and stops.
            ControlloElementiConversione = ControlloElementiConversione & System.Environment.NewLine & "Si è verificato un errore durante il processo, non è stato possibile verificare i parametri per la Conversione"
        End Try
    End Function
    ''' <summary>
    ''' Appends one line to txtLog, scrolls to it and calls DoEvents, so the line is painted and
    ''' pending clicks run. The conversion relies on this in addition to its own DoEvents calls.
    ''' </summary>
    Private Sub ScriviLog(ByVal dato As String)
        Try

            ' The first line gets no leading NewLine, so the log never starts with an empty line.
            If txtLog.Text = "" Then
                txtLog.Text = dato
            Else
                txtLog.Text = txtLog.Text & System.Environment.NewLine & dato
            End If

            If (txtLog.TextLength <> 0) Then
                ' Moving the caret to the end lets ScrollToCaret bring the newest line into view.
                txtLog.Select(txtLog.TextLength, 1)
                txtLog.ScrollToCaret()
            End If

            System.Windows.Forms.Application.DoEvents()

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Patches the save file at the given path; in practice this is the working copy. It writes VF5
    ''' into dmSoftware on every DatiModulo row. If the file's version is then below 8, it creates
    ''' six tables and adds three columns to Copertine and ten to ArCriticita, so the copy matches
    ''' what the copy loops read. Errors are shown in a message box and rethrown.
    ''' </summary>
    Private Sub CaricaTabelle(ByVal filesalvataggio As String)
        ' Declared outside the Try so the Catch can close it.
        Dim cnn As OleDb.OleDbConnection = Nothing
        Try
            'Imposto la connessione con il JetEngine
            cnn = New OleDb.OleDbConnection(ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                                                        "Data Source=" & filesalvataggio & ";" & _
                                                                        "Jet OLEDB:Database Password=" & ";"))
            Dim cmd As New OleDb.OleDbCommand

            cmd.Connection = cnn
            cmd.CommandType = CommandType.Text

            cmd.Connection.Open()
            ' There is no WHERE clause, so every DatiModulo row gets VF5. ConversioneDocumento
            ' reads this value back in its later checks.
            cmd.CommandText = "UPDATE DatiModulo SET dmSoftware = 'VF5'"
            cmd.ExecuteNonQuery()
            ' Closed before the version is read back, so CaricaDatiModuloSalvataggio opens its own
            ' connection while this one does not hold the file open.
            cmd.Connection.Close()

            ' The version comes from a new read of the file. Versions of 8 and above get no DDL,
            ' so a version-8 file is only relabelled.
            If CaricaDatiModuloSalvataggio(filesalvataggio).versione < 8 Then

                ' No transaction wraps these statements, so a failure part way leaves the earlier
                ' changes in the file. Because the file is the working copy, ConversioneDocumento
                ' deletes it in its Finally, and the next run starts from a fresh copy.
                cmd.CommandText = "CREATE TABLE Modelli " & _
                                  "(moId COUNTER, " & _
                                  "moCodice CHAR NOT NULL, " & _
                                  "moDescrizione TEXT NOT NULL, " & _
                                  "moOrdine INTEGER NOT NULL, " & _
                                  "moNoteUtente TEXT NOT NULL)"
                ' Opened once here; every statement below uses the same open connection.
                cmd.Connection.Open()
                cmd.ExecuteNonQuery()

                cmd.CommandText = "CREATE TABLE Operazioni " & _
                                  "(opId COUNTER, " & _
                                  "opDescrizione TEXT NOT NULL, " & _
                                  "opOrdine INTEGER NOT NULL, " & _
                                  "opNoteUtente TEXT NOT NULL)"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "CREATE TABLE Pittogrammi " & _
                                  "(ptId COUNTER, " & _
                                  "ptCodice CHAR NOT NULL, " & _
                                  "ptDescrizione TEXT NOT NULL, " & _
                                  "ptOrdine INTEGER NOT NULL, " & _
                                  "ptLink TEXT NOT NULL, " & _
                                  "ptNoteUtente TEXT NOT NULL)"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "CREATE TABLE FasiVita " & _
                                  "(fvId COUNTER, " & _
                                  "fvDescrizione TEXT NOT NULL, " & _
                                  "fvOrdine INTEGER NOT NULL, " & _
                                  "ptLink TEXT NOT NULL, " & _
                                  "fvNoteUtente TEXT NOT NULL)"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "CREATE TABLE GestioneZone " & _
                                  "(gzId COUNTER, " & _
                                  "gzCodice CHAR NOT NULL, " & _
                                  "gzDescrizione TEXT NOT NULL, " & _
                                  "gzOrdine INTEGER NOT NULL, " & _
                                  "gzNoteUtente TEXT NOT NULL)"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "CREATE TABLE MisRischio " & _
                                  "(mrId COUNTER, " & _
                                  "mrTipologia TEXT NOT NULL, " & _
                                  "mrOrdine INTEGER NOT NULL, " & _
                                  "mrLink TEXT NOT NULL, " & _
                                  "mrNoteUtente TEXT NOT NULL)"
                cmd.ExecuteNonQuery()

                ' The three Copertine columns and the ten ArCriticita columns below are the ones
                ' ConversioneDocumento fills with empty strings when it copies those tables.
                cmd.CommandText = "ALTER TABLE Copertine ADD COLUMN ImmZoneFile TEXT NOT NULL;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "ALTER TABLE Copertine ADD COLUMN testoStMisRi TEXT NOT NULL;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "ALTER TABLE Copertine ADD COLUMN testoStPittIstr TEXT NOT NULL;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "ALTER TABLE ArCriticita ADD COLUMN arcModelli TEXT NOT NULL;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "ALTER TABLE ArCriticita ADD COLUMN arcRid1 TEXT NOT NULL;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "ALTER TABLE ArCriticita ADD COLUMN arcRid1Imm TEXT NOT NULL;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "ALTER TABLE ArCriticita ADD COLUMN arcRid2 TEXT NOT NULL;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "ALTER TABLE ArCriticita ADD COLUMN arcRid2Imm TEXT NOT NULL;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "ALTER TABLE ArCriticita ADD COLUMN arcRid3 TEXT NOT NULL;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "ALTER TABLE ArCriticita ADD COLUMN arcRid3Imm TEXT NOT NULL;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "ALTER TABLE ArCriticita ADD COLUMN arcPitt TEXT NOT NULL;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "ALTER TABLE ArCriticita ADD COLUMN arcOperazioni TEXT NOT NULL;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "ALTER TABLE ArCriticita ADD COLUMN arcIstrPitt TEXT NOT NULL;"
                cmd.ExecuteNonQuery()
            End If


            ' Closed only if still open: for version 8 and above the connection was already closed
            ' after the UPDATE.
            If cmd.Connection.State = ConnectionState.Open Then cmd.Connection.Close()

        Catch ex As Exception
            ' The error is shown in a message box and passed on to ConversioneDocumento, which
            ' ends the run with its own error message.
            If Not IsNothing(cnn) AndAlso cnn.State = ConnectionState.Open Then cnn.Close()
            MsgBox("Si è verificato un errore non previsto durante il processo di Conversione")
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Reads the DatiModulo row of type MODULOSALVATAGGIO from a save file. It returns language,
    ''' schema, software, type and version, plus the file path and a derived _ds directory path. A
    ''' missing file, an empty path, no matching row or any failure returns the initial values with
    ''' an empty tipo, which the callers reject.
    ''' </summary>
    Private Function CaricaDatiModuloSalvataggio(ByVal filesalvataggio As String) As ClassMain.StrModuliSalvataggio
        ' Every field is set before the Try, so every exit returns a fully defined value.
        CaricaDatiModuloSalvataggio.lingua = ""
        CaricaDatiModuloSalvataggio.percorsomodulosalvataggio = ""
        CaricaDatiModuloSalvataggio.percorsodirectorydsmodulosalvataggio = ""
        CaricaDatiModuloSalvataggio.schema = Nothing
        CaricaDatiModuloSalvataggio.software = ""
        CaricaDatiModuloSalvataggio.tipo = ""
        CaricaDatiModuloSalvataggio.versione = Nothing

        Try
            'Carico i dati del Modulo di salvataggio
            If filesalvataggio <> "" And IO.File.Exists(filesalvataggio) Then

                'Imposto la connessione con il JetEngine
                Dim cnn As New OleDb.OleDbConnection(ClassMain.ImpostaCnnDB("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                                                            "Data Source=" & filesalvataggio & ";" & _
                                                                            "Jet OLEDB:Database Password=" & ";" & _
                                                                            "Mode=Share Deny Write;"))
                ' The connection string asks for Share Deny Write, so other writers are kept off
                ' the file while the row is read.
                Dim cmd As New OleDb.OleDbCommand

                cmd.Connection = cnn
                cmd.CommandType = CommandType.Text
                ' Only rows of type MODULOSALVATAGGIO match. With none, the loop never runs and
                ' the initial values come back.
                cmd.CommandText = "select * from DatiModulo where dmtipo = 'MODULOSALVATAGGIO'"
                Dim dr As OleDb.OleDbDataReader = Nothing

                Try
                    cmd.Connection.Open()
                    dr = cmd.ExecuteReader
                    ' With several matching rows the loop keeps overwriting, so the last row read
                    ' wins.
                    While dr.Read
                        CaricaDatiModuloSalvataggio.lingua = dr.Item("dmLingua").ToString
                        ' The path is set only when a row matched, so a non-empty
                        ' percorsomodulosalvataggio also shows that a row was read.
                        CaricaDatiModuloSalvataggio.percorsomodulosalvataggio = filesalvataggio
                        ' CInt accepts any numeric column width. DBNull throws, and the Catch
                        ' returns the initial values.
                        CaricaDatiModuloSalvataggio.schema = CInt(dr.Item("dmSchema"))
                        CaricaDatiModuloSalvataggio.software = dr.Item("dmSoftware").ToString
                        CaricaDatiModuloSalvataggio.tipo = dr.Item("dmTipo").ToString
                        ' As with schema, CInt throws on a DBNull version, and the Catch resets
                        ' every field, including those already set from this row.
                        CaricaDatiModuloSalvataggio.versione = CInt(dr.Item("dmVersione"))
                        ' Both parts from ClassMain.ScorporaFilePercorso must be non-empty. The
                        ' directory is part 2, a backslash, part 1 and the suffix _ds.
                        If ClassMain.ScorporaFilePercorso(filesalvataggio, 1) <> "" And ClassMain.ScorporaFilePercorso(filesalvataggio, 2) <> "" Then
                            CaricaDatiModuloSalvataggio.percorsodirectorydsmodulosalvataggio = ClassMain.ScorporaFilePercorso(filesalvataggio, 2) & "\" & ClassMain.ScorporaFilePercorso(filesalvataggio, 1) & "_ds"
                        End If

                    End While
                    ' Exit Function inside the Try still runs the Finally, which closes the reader
                    ' and the connection.
                    Exit Function

                Catch ex As Exception
                    ' Resets the partly filled result, so a failure in the middle of a row returns
                    ' the same values as finding no row.
                    CaricaDatiModuloSalvataggio.lingua = ""
                    CaricaDatiModuloSalvataggio.percorsomodulosalvataggio = ""
                    CaricaDatiModuloSalvataggio.percorsodirectorydsmodulosalvataggio = ""
                    CaricaDatiModuloSalvataggio.schema = Nothing
                    CaricaDatiModuloSalvataggio.software = ""
                    CaricaDatiModuloSalvataggio.tipo = ""
                    CaricaDatiModuloSalvataggio.versione = Nothing
                    Exit Function
                Finally
                    ' The reader is closed before the connection; either may be unset or already
                    ' closed if an early step threw.
                    If Not IsNothing(dr) Then dr.Close()
                    If (cmd.Connection.State = ConnectionState.Open) Then cmd.Connection.Close()
                End Try
            End If
        Catch ex As Exception
            ' Outer handler for failures while building the connection or command, before the
            ' inner Try is reached.
            CaricaDatiModuloSalvataggio.lingua = ""
            CaricaDatiModuloSalvataggio.percorsomodulosalvataggio = ""
            CaricaDatiModuloSalvataggio.percorsodirectorydsmodulosalvataggio = ""
            CaricaDatiModuloSalvataggio.schema = Nothing
            CaricaDatiModuloSalvataggio.software = ""
            CaricaDatiModuloSalvataggio.tipo = ""
            CaricaDatiModuloSalvataggio.versione = Nothing
        Finally
        End Try
    End Function
    ''' <summary>
    ''' Returns 1 if any entry in ClassMain.Moduli has the given version, otherwise 0. The loop does
    ''' not stop at the first match; an empty list or an exception gives 0.
    ''' </summary>
    Private Function VerificaDisponibilitaModuloValutativoCorrispondente(ByVal versione As Integer) As Integer
        VerificaDisponibilitaModuloValutativoCorrispondente = 0
        Dim i As Integer
        Dim objCDLModuloValu As ClassMain.StrModuliValutativi
        Try
            If ClassMain.Moduli.Count <> 0 Then
                For i = 0 To ClassMain.Moduli.Count - 1
                    ' CType expects each list entry to be a StrModuliValutativi. An entry of
                    ' another type throws, and the Catch returns 0.
                    objCDLModuloValu = CType(ClassMain.Moduli.Item(i), ClassMain.StrModuliValutativi)
                    If objCDLModuloValu.versione = versione Then VerificaDisponibilitaModuloValutativoCorrispondente = 1
                Next
            End If
        Catch ex As Exception
            VerificaDisponibilitaModuloValutativoCorrispondente = 0
        Finally
        End Try
    End Function
    ''' <summary>
    ''' Returns 1 only when the software name, save-module schema version and language all equal
    ''' ClassMain.AppPreImpostazioni, otherwise 0. In ConversioneDocumento the software passed in is
    ''' the VF5 written by CaricaTabelle.
    ''' </summary>
    Private Function VerificaCorrispondenzaSoftwareLinguaSchema(ByVal nomeSoftware As String, ByVal versioneSchemaModuliSalvataggio As Integer, ByVal linguaApplicazione As String) As Integer
        VerificaCorrispondenzaSoftwareLinguaSchema = 0
        Try
            ' And evaluates all three comparisons; any mismatch leaves the 0 set above.
            If ClassMain.AppPreImpostazioni.nomeSoftware = nomeSoftware And _
               ClassMain.AppPreImpostazioni.versioneSchemaModuliSalvataggio = versioneSchemaModuliSalvataggio And _
               ClassMain.AppPreImpostazioni.linguaApplicazione = linguaApplicazione Then
                VerificaCorrispondenzaSoftwareLinguaSchema = 1
            End If
        Catch ex As Exception
            VerificaCorrispondenzaSoftwareLinguaSchema = 0
        End Try
    End Function
    ''' <summary>
    ''' Returns the last ClassMain.Moduli entry whose version matches, or a new empty
    ''' StrModuliValutativi when none does or on error. Both conversion functions call it only after
    ''' VerificaDisponibilitaModuloValutativoCorrispondente has returned 1 for the same version, so
    ''' a match exists there.
    ''' </summary>
    Private Function GetModuloValutativoCorrispondente(ByVal versione As Integer) As ClassMain.StrModuliValutativi
        GetModuloValutativoCorrispondente = New ClassMain.StrModuliValutativi
        Dim i As Integer
        Dim objCDLModuloValu As ClassMain.StrModuliValutativi
        Try
            If ClassMain.Moduli.Count <> 0 Then
                For i = 0 To ClassMain.Moduli.Count - 1
                    objCDLModuloValu = CType(ClassMain.Moduli.Item(i), ClassMain.StrModuliValutativi)
                    ' There is no Exit For, so when several entries share a version the later one
                    ' replaces the earlier.
                    If objCDLModuloValu.versione = versione Then GetModuloValutativoCorrispondente = objCDLModuloValu
                Next
            End If
        Catch ex As Exception
            GetModuloValutativoCorrispondente = New ClassMain.StrModuliValutativi
        Finally
        End Try
    End Function

End Class
