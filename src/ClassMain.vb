' Holds the application's shared state and runs startup: the static fields are the global store
' that the rest of the program reads and writes, and main fills them in a fixed order before
' showing the main form. main creates empty collections, applies built-in defaults, lets the
' registry override the user preferences, applies registration and customisation, then loads the
' modules while a splash screen stays up. The preference region loads and clears registry values.
' It also sizes and centres secondary windows against refMainForm, so those helpers only give real
' results once main has assigned it.
Option Strict On
Option Explicit On
''' -----------------------------------------------------------------------------
''' <summary>
''' Classe principale dell'applicazione
''' </summary>
''' -----------------------------------------------------------------------------
Partial Public Class ClassMain

#Region " Dichiarazione Variabili "

    '''Struttura dati del modulo valutativo caricato in memoria
    Friend Shared ModuloValido As StrModuliValutativi

    '''Array dei Moduli caricati in memoria
    Friend Shared Moduli As ArrayList

    ''Dati del modulo con la struttura dei dati sequenziali su file
    Friend Shared DatiFileSalvataggioVF As StrModuliSalvataggio
    ''Dati del modulo con la struttura dei dati ad oggetti Valutativi 
    Friend Shared DatiFileModuloValutativoVF As StrModuliValutativi

    '''Dati generali della applicazione
    Friend Shared AppDefault As StrAppDefault
    '''Preimpostazioni
    Friend Shared AppPreImpostazioni As StrAppPreImpostazioni
    '''Preferenze
    Friend Shared AppPreferenze As StrAppPreferenze
    ''''Errore della applicazione
    Friend Shared AppErrore As StrErrore
    ''''Stato della applicazione
    Friend Shared AppStato As StrStato
    ''''Registrazione della applicazione
    Friend Shared AppRegistrazione As StrRegistrazione

    '''Elemento selezionato per Visualizzare o Importare da File
    Friend Shared ElementoSelezionato As StrElemento

    ''' <summary>
    ''' Created empty in Inizializzazione; dvElementiCompilativi below is not created here and stays
    ''' Nothing until other code assigns it.
    ''' </summary>
    Friend Shared dvVisualizzazione As DataView
    Friend Shared dvNorme As DataView  ''dataview per le direttive comunitarie 
    Friend Shared dvElementiCompilativi As DataView

    'oggetti DataLayer
    Friend Shared dlModulo As New ComponentModuloDataLayer() 'componente di accesso ai dati
    ''' <summary>
    ''' Both data-layer components are built when the class is first used, before main runs, so they
    ''' exist even before Inizializzazione.
    ''' </summary>
    Friend Shared dlSalvataggio As New ComponentSalvataggioDataLayer()

    ''Hashtable x Indicizzare le descrizioni degli nodi
    Friend Shared DescrizioniElementi As Hashtable
    ''' <summary>
    ''' Holds the description data for one selected element, kept next to the DescrizioniElementi
    ''' table.
    ''' </summary>
    Friend Shared DescrizioniElementoSelezionato As StrDescrizioniElemento

    ''''Hashtable x Indicizzare gli elementi
    Friend Shared IndiceElementiHT As Hashtable
    ''' <summary>
    ''' IndiceElementiHT and IndiceElementi form a pair that Inizializzazione recreates together, so
    ''' a restart of initialisation empties both at once.
    ''' </summary>
    Friend Shared IndiceElementi As ArrayList

    ''Hashtable Indicizzante la sequenza dei dati contenuti nel DataView di interrogazione
    Friend Shared SequenzaElementiCompilativiHT As Hashtable
    ''' <summary>
    ''' Paired with SequenzaElementiCompilativiHT and, like it, recreated empty in Inizializzazione.
    ''' </summary>
    Friend Shared SequenzaElementiCompilativi As ArrayList

    ''' <summary>
    ''' These four fields describe one file waiting to be opened; none of them is set in this class.
    ''' </summary>
    Friend Shared infofiledaaprire As StrModuliSalvataggio
    Friend Shared filedaaprire As String
    Friend Shared infomodulovalutativodaaprire As StrModuliValutativi
    Friend Shared messaggiofiledaaprire As String

    ''' <summary>
    ''' Shared progress bar reference and step size; this class only declares them.
    ''' </summary>
    Friend Shared pbarOperazioneShared As ProgressBar
    Friend Shared incrementoPB As Integer

    '''''Dichiarazione variabili Archivi
    Friend Shared eleArchivioAllegati As StrArchivioAllegati
    Friend Shared eleArchivioNorme As StrArchivioNorme
    Friend Shared eleAnteprimaNorme As StrAnteprimaNorme
    Friend Shared eleArchivioDirettive As StrArchivioDirettive
    Friend Shared eleArchivioDisposizioni As StrArchivioDisposizioni
    Friend Shared eleAnteprimaImmagine As StrAnteprimaImmagine

    ''' <summary>
    ''' Shared OLE DB command object; nothing in this class creates or runs it.
    ''' </summary>
    Friend Shared cmdGetIdentity As OleDb.OleDbCommand

    '''Riferimento al form Main
    Friend Shared refMainForm As frmMain

    '''Documentazione della applicazione 
    Friend Shared Documentazioni As ArrayList

    ''' <summary>
    ''' ListaFilesHT, ListaFiles and esitoControlloFiles are not initialised here, so they start as
    ''' Nothing and False.
    ''' </summary>
    Friend Shared ListaFilesHT As Hashtable
    Friend Shared ListaFiles As ArrayList
    Friend Shared esitoControlloFiles As Boolean

    Friend Shared TabellaCodificaXML As ArrayList

    ''uso questa variabile per conteggiare l'esecuzione dei metodi che scorrono l'archivio prima degli elementi e poi per le norme
    Friend Shared cicliEsecuzioneControlliRegistrazione As Integer

    ''' <summary>
    ''' Not created by Inizializzazione, so it is Nothing until other code assigns it.
    ''' </summary>
    Friend Shared ListaDocumentiRecenti As ArrayList

    ''' <summary>
    ''' Filled by VerificaParametriDaFileManager when main gets more than one argument; main clears
    ''' it to zero and empty strings in the other cases and again in demo mode.
    ''' </summary>
    Friend Shared parFileManager As StrParametriFileManager

    '''Personalizzazioni della applicazione 
    Friend Shared AppPersonalizzazioni As StrPersonalizzazioni

#End Region

#Region " Metodi "
    ''' <summary>
    ''' Gives each indexing collection and view a fresh empty instance and resets the
    ''' registration-check counter; main calls it before SetDefault and before any module loading,
    ''' so later code can add to these collections without null checks.
    ''' </summary>
    Private Shared Sub Inizializzazione()
        Moduli = New ArrayList()
        DescrizioniElementi = New Hashtable()
        dvVisualizzazione = New DataView()
        dvNorme = New DataView()
        IndiceElementiHT = New Hashtable()
        IndiceElementi = New ArrayList()
        SequenzaElementiCompilativiHT = New Hashtable()
        SequenzaElementiCompilativi = New ArrayList()
        cicliEsecuzioneControlliRegistrazione = 0
    End Sub

    ''' <summary>
    ''' Builds every default and then lets the registry override part of them; the order matters
    ''' because CaricaPreferenzeUtente must run last to overwrite the values set just before it.
    ''' </summary>
    Private Shared Sub SetDefault()
        ' These preset values are fixed in code: nothing shown here reads them back from the
        ' registry, unlike AppDefault paths and AppPreferenze.
        AppPreImpostazioni.versioneSchemaModuliValutativi = 1
        AppPreImpostazioni.versioneSchemaModuliSalvataggio = 1
        AppPreImpostazioni.nomeSoftware = "VF5"
        AppPreImpostazioni.nomeSoftwareChiaveHardware = "DSVF5"
        AppPreImpostazioni.nomeModuloValutativo = "MODULO" 'il modulo valutativo, non quello di salvataggio
        AppPreImpostazioni.nomeModuloSalvataggio = "MODULOSALVATAGGIO"
        AppPreImpostazioni.linguaApplicazione = "IT"
        AppPreImpostazioni.nomeApplicazioneVisualizzazione = "DSBranotix&Fast 5"
        AppPreImpostazioni.registroNodoAzienda = "AldaTor System"
        AppPreImpostazioni.registroNodoSoftware = "DsBranotixFast5"
        AppPreImpostazioni.fileDocumentazione = "dsvfdocs.dvf"
        AppPreImpostazioni.indirizzoSitoWebCyleLix = "http://www.cylelix.it"
        AppPreImpostazioni.indirizzoSitoWebCylelixAggiornamenti = "http://www.cylelix.it/download.htm"
        AppPreImpostazioni.fileGuidaInLinea = "aiuto.chm"
        AppPreImpostazioni.fileTutorial = "tutorial.exe"
        AppPreImpostazioni.versioneMaggioreSoftware = "5.0"
        AppPreImpostazioni.versioneMaggioreChiaveHardware = 5
        AppPreImpostazioni.versioneMinoreChiaveHardware = 0
        AppPreImpostazioni.filePersonalizzazioni = "dsvfpkg.cfg"

        ' pathApp must be set first because the three folder paths below are built from it, as
        ' pathApp & "\" & name, e.g. an application folder C:\App gives C:\App\DirMod.
        AppDefault.pathApp = GetAppPath()
        AppDefault.pathTemp = System.IO.Path.GetTempPath()
        AppDefault.pathModuliValutativi = AppDefault.pathApp & "\" & "DirMod"
        ' Evaluative and save modules share one folder by default, and CaricaPreferenzeUtente also
        ' sets both from the single DirMod registry value.
        AppDefault.pathModuliSalvataggio = AppDefault.pathApp & "\" & "DirMod"
        AppDefault.pathDocumentazione = AppDefault.pathApp & "\" & "DirDoc"

        ' Registration and preference defaults are set before reading the registry, so any value
        ' missing from the registry keeps these defaults.
        SetDefaultRegistrazione()
        SetDefaultPreferenze()

        CaricaPreferenzeUtente()
    End Sub

    ''' <summary>
    ''' Resets every user preference to its built-in value; used at startup and by
    ''' CancellaPreferenzeUtente after the registry values are deleted. Integer fields act as 0/1
    ''' switches or small codes, and text and colour fields start empty or zero until the registry
    ''' supplies a value.
    ''' </summary>
    Private Shared Sub SetDefaultPreferenze()
        AppPreferenze.execBackup = 0
        AppPreferenze.backupTipo = 1
        AppPreferenze.backupStorico = 10
        ' The default backup folder lives under the current user's local application data folder,
        ' not under the application folder.
        AppPreferenze.percorsoBackUp = Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\" & "VFBackup"
        AppPreferenze.showTooltip = 1
        AppPreferenze.creaCartellaDS = 0
        AppPreferenze.incrOrdine = 10

        AppPreferenze.testoFont = ""
        AppPreferenze.testoFontName = ""
        AppPreferenze.testoFontSize = 0
        AppPreferenze.formAutoSize = 1 'Dimensione degli oggetti adattiva
        AppPreferenze.msgNonLastVerModValutativo = 1

        AppPreferenze.disAeroGlass = 0  'Disattivazione effetto aero nei form

        ''Impostazioni di visualizzazione 
        AppPreferenze.showFileStampa = 0
        AppPreferenze.showFileStampaTipo = 1 'Word
        AppPreferenze.showFileStampaProgramma = ""

        ''Impostazioni Norme 
        AppPreferenze.abilitaNorme = 0
        AppPreferenze.abilitaNormeApp = ""
        AppPreferenze.abilitaNormePar = ""
        AppPreferenze.abilitaProgrammaEsterno = 0
        AppPreferenze.abilitaProgrammaEsternoApp = ""
        AppPreferenze.abilitaProgrammaEsternoPar = ""

        AppPreferenze.arColoreEtichette = ""
        AppPreferenze.arColoreEtichetteA = 0
        AppPreferenze.arColoreEtichetteR = 0
        AppPreferenze.arColoreEtichetteG = 0
        AppPreferenze.arColoreEtichetteB = 0
        AppPreferenze.arValutazioneAssistita = 0

        AppPreferenze.ftColoreEtichette = ""
        AppPreferenze.ftColoreEtichetteA = 0
        AppPreferenze.ftColoreEtichetteR = 0
        AppPreferenze.ftColoreEtichetteG = 0
        AppPreferenze.ftColoreEtichetteB = 0

        ''Impostazioni immagini
        AppPreferenze.showFileImmaginiTipo = 1 'Paint
        AppPreferenze.showFileImmaginiProgramma = ""
    End Sub


    ''' <summary>
    ''' Startup always begins in demo mode; main then calls ImpostazioniRegistrazioneSoftware, and
    ''' if regModalita is still "Demo" after that call, file-manager parameters and customisations
    ''' are reset.
    ''' </summary>
    Private Shared Sub SetDefaultRegistrazione()
        ''Registrazione demo
        AppRegistrazione.regModalita = "Demo"
        AppRegistrazione.regUtenteLicenza = ""
        AppRegistrazione.regUtenteCodiceSeriale = ""
        AppRegistrazione.regCodiceSeriale = ""
        AppRegistrazione.regTipologia = "F"
    End Sub

    ''' <summary>
    ''' Windows Forms with the standard dialogs needs the single-threaded apartment on the UI
    ''' thread, so the attribute must stay on the entry point.
    ''' </summary>
    <STAThread()>
    Friend Shared Sub main(ByVal args As String())
        ' One argument is taken as the file to open at startup; two or more are passed to
        ' VerificaParametriDaFileManager; none leaves both the start file and the file-manager
        ' parameters empty.
        If args IsNot Nothing AndAlso args.Length <> 0 Then
            If args.Length = 1 Then
                AppStato.fileavvioparametronuovo = args(0).ToString()
            Else
                ' With several arguments the start file is cleared and the file-manager fields are
                ' zeroed first, so any field the verification routine does not set keeps a known
                ' empty value.
                AppStato.fileavvioparametronuovo = ""
                parFileManager.pfmAzione = 0
                parFileManager.pfmPercorsoCompleto = ""
                parFileManager.pfmTipologia = ""
                parFileManager.pfmDescrizione = ""
                ' Receives the whole argument array, not just the extra entries.
                VerificaParametriDaFileManager(args)
            End If
        Else
            AppStato.fileavvioparametronuovo = ""
            parFileManager.pfmAzione = 0
            parFileManager.pfmPercorsoCompleto = ""
            parFileManager.pfmTipologia = ""
            parFileManager.pfmDescrizione = ""
        End If

        ' Visual styles must be enabled before the first control is created, which is why this
        ' comes before the splash form is built.
        Application.EnableVisualStyles()
        Application.DoEvents()

        Dim frm As frmMain
        ' No message loop runs until Application.Run at the end, so each DoEvents call below is
        ' what lets the splash form paint and update its status label.
        Dim splash As New FrmSplash()
        splash.Show()
        ' Start time used for the minimum splash display below.
        Dim tempoInizio As DateTime = DateTime.Now
        splash.lblstato.Text = "Inizializzazione..."
        Application.DoEvents()

        ' Collections first, then defaults and registry preferences, then customisations, then
        ' registration; the demo check below depends on ImpostazioniRegistrazioneSoftware having
        ' already run.
        Inizializzazione()
        SetDefault()
        CaricaPersonalizzazioni()
        ImpostazioniRegistrazioneSoftware()
        ' In demo mode any file-manager request from the command line is discarded and
        ' customisations are reset, so neither affects a demo session.
        If AppRegistrazione.regModalita = "Demo" Then
            parFileManager.pfmAzione = 0
            parFileManager.pfmPercorsoCompleto = ""
            parFileManager.pfmTipologia = ""
            parFileManager.pfmDescrizione = ""
            ResetPersonalizzazioni()
        End If

        ' Clears the shared error state before module loading, so any error left there afterwards
        ' comes from that load.
        AppErrore.numero = 0
        AppErrore.descrizione = ""
        splash.lblstato.Text = "Caricamento Moduli..."
        ' In demo mode the licence text is shown as-is; otherwise it is prefixed with a licence
        ' heading and two blank lines.
        If AppRegistrazione.regModalita = "Demo" Then
            splash.lblUtenteRegistrazione.Text = AppRegistrazione.regUtenteLicenza
        Else
            splash.lblUtenteRegistrazione.Text = "Concesso in licenza a:" & Environment.NewLine & Environment.NewLine & AppRegistrazione.regUtenteLicenza
        End If
        Application.DoEvents()

        CaricaModuliValutativi()

        ' Busy-waits while pumping messages so the splash stays responsive until about one second
        ' has passed since startup; if loading took longer, the loop ends at once.
        While DateTime.Now.Subtract(tempoInizio).Seconds < 1
            Application.DoEvents()
        End While

        splash.lblstato.Text = "Avvio Applicazione..."
        Application.DoEvents()
        ' This sleep blocks the thread without pumping messages, so the splash does not repaint
        ' during this second.
        System.Threading.Thread.Sleep(1000)

        Dim immaginePersonalizzata As Image = Nothing
        ' A custom splash image is used only when its name is non-empty and the file exists in the
        ' application folder; it then replaces the background and stays for perTim seconds,
        ' counted with TotalSeconds so fractional values work.
        If AppPersonalizzazioni.perImg <> "" AndAlso System.IO.File.Exists(AppDefault.pathApp & "\" & AppPersonalizzazioni.perImg) Then
            immaginePersonalizzata = Image.FromFile(AppDefault.pathApp & "\" & AppPersonalizzazioni.perImg)
            splash.BackgroundImage = immaginePersonalizzata
            ' The timer is restarted so perTim counts from the moment the custom image appears.
            tempoInizio = Now
            While DateTime.Now.Subtract(tempoInizio).TotalSeconds < AppPersonalizzazioni.perTim
                Application.DoEvents()
            End While
        End If

        ' Image.FromFile keeps the file locked until the image is disposed, so it is released
        ' right after the splash that used it is closed.
        splash.Close()
        If immaginePersonalizzata IsNot Nothing Then
            immaginePersonalizzata.Dispose()
        End If

        ' refMainForm is assigned before anything else touches the main form; the resize and
        ' position helpers read it, and while it is Nothing they hit their Catch blocks and return
        ' their fallback values.
        frm = New frmMain()
        refMainForm = frm
        ' The tab control, tree and dock manager start hidden and stay that way until other code
        ' makes them visible.
        frm.utcMain.Visible = False
        frm.ObjTree.Visible = False
        frm.UltraDockManagerMain.Visible = False

        ' These steps run after refMainForm is set and before the message loop starts, so any of
        ' them that reads the main form finds it already created.
        CreaTabellaCodificaXML()
        CaricaDocumentazione()
        AssegnaDefaultFontColore()
        ImpostaPreferenzaFormMain()

        ' Starts the message loop; main returns only when the main form closes.
        Application.Run(frm)
    End Sub
#End Region

#Region " Gestione Delle Preferenze "
    ''' <summary>
    ''' Carica dal registro le preferenze dell'utente sovrascrivendo quelle impostate come default
    ''' Il registro da cui legge può essere quello CU e quello LM.
    ''' </summary>
    Friend Shared Sub CaricaPreferenzeUtente()
        ' Each block reads one registry value and applies it only when the read returns a
        ' non-empty string, so a missing value keeps the default set by SetDefaultPreferenze or
        ' SetDefault.
        Dim allSet As Boolean = True

        If allSet = True Then
            Dim chiave As String = "DirMod"
            ' DirMod is the only value that sets both module folders; a trailing separator is
            ' removed so paths built later as folder & "\" & name do not end up with a doubled
            ' separator.
            Dim valore As String = GetHKCULMKey(chiave)
            If valore <> "" Then
                AppDefault.pathModuliValutativi = RimuoviBarraFinalePercorsi(valore)
                AppDefault.pathModuliSalvataggio = RimuoviBarraFinalePercorsi(valore)
            End If
        End If

        If allSet = True Then
            Dim chiave As String = "DirDoc"
            Dim valore As String = GetHKCULMKey(chiave)
            If valore <> "" Then
                AppDefault.pathDocumentazione = RimuoviBarraFinalePercorsi(valore)
            End If
        End If

        If allSet = True Then
            Dim chiave As String = "ExecBackup"
            ' Numeric values are parsed only after isNumeric approves them, so a non-numeric
            ' registry entry is ignored and the default stays.
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.execBackup = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "BackupTipo"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.backupTipo = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "BackupStorico"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.backupStorico = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            ' The backup path gets the same trailing-separator removal as the module and
            ' documentation folders.
            Dim chiave As String = "PercorsoBackUp"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                AppPreferenze.percorsoBackUp = RimuoviBarraFinalePercorsi(valore)
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "ShowTooltip"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.showTooltip = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "creaCartellaDS"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.creaCartellaDS = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "IncrOrdine"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.incrOrdine = Integer.Parse(valore)
                End If
            End If
        End If

        If allSet = True Then
            ' Text values such as the font description are copied unchanged; only emptiness is
            ' checked.
            Dim chiave As String = "testoFont"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                AppPreferenze.testoFont = valore
            End If
        End If

        If allSet = True Then
            Dim chiave As String = "FontName"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                AppPreferenze.testoFontName = valore
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "FontSize"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                ' Font size is the one value checked with isNumericSingle and parsed as Single, so
                ' fractional sizes such as 9.75 are accepted.
                If isNumericSingle(valore) Then
                    AppPreferenze.testoFontSize = Single.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "FormAutoSize"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.formAutoSize = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "disAeroGlass"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.disAeroGlass = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "MsgNonLastVerModValutativo"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.msgNonLastVerModValutativo = Integer.Parse(valore)
                End If
            End If
        End If

        ' The print-display switch, its type code and the external program path are read
        ' separately; a program path can be stored even when the switch is 0.
        If allSet = True Then
            Dim chiave As String = "showFileStampa"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.showFileStampa = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "showFileStampaTipo"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.showFileStampaTipo = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "showFileStampaProgramma"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                AppPreferenze.showFileStampaProgramma = valore
            End If
        End If

        ' The standards switch and its application and parameters string are independent values;
        ' each is applied only when present.
        If allSet = True Then
            Dim chiave As String = "abilitaNorme"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.abilitaNorme = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "abilitaNormeApp"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                AppPreferenze.abilitaNormeApp = valore
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "abilitaNormePar"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                AppPreferenze.abilitaNormePar = valore
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "abilitaProgrammaEsterno"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.abilitaProgrammaEsterno = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "abilitaProgrammaEsternoApp"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                AppPreferenze.abilitaProgrammaEsternoApp = valore
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "abilitaProgrammaEsternoPar"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                AppPreferenze.abilitaProgrammaEsternoPar = valore
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "arValutazioneAssistita"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.arValutazioneAssistita = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            ' The colour is stored both as a string and as separate A, R, G, B integers, each read
            ' on its own, so a missing component keeps 0.
            Dim chiave As String = "arColoreEtichette"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                AppPreferenze.arColoreEtichette = valore
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "arColoreEtichetteA"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.arColoreEtichetteA = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "arColoreEtichetteR"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.arColoreEtichetteR = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "arColoreEtichetteG"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.arColoreEtichetteG = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "arColoreEtichetteB"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.arColoreEtichetteB = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "ftColoreEtichette"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                AppPreferenze.ftColoreEtichette = valore
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "ftColoreEtichetteA"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.ftColoreEtichetteA = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "ftColoreEtichetteR"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.ftColoreEtichetteR = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "ftColoreEtichetteG"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.ftColoreEtichetteG = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "ftColoreEtichetteB"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.ftColoreEtichetteB = Integer.Parse(valore)
                End If
            End If
        End If

        ' Image viewer type code and program path are read last; like the print settings, they are
        ' kept apart from each other.
        If allSet = True Then
            Dim chiave As String = "showFileImmaginiTipo"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                If isNumeric(valore) Then
                    AppPreferenze.showFileImmaginiTipo = Integer.Parse(valore)
                End If
            End If
        End If
        If allSet = True Then
            Dim chiave As String = "showFileImmaginiProgramma"
            Dim valore As String = GetHKCUKey(chiave)
            If valore <> "" Then
                AppPreferenze.showFileImmaginiProgramma = valore
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes each preference value from the current-user registry, then restores the built-in
    ''' defaults and reapplies them to the main form. If a call throws, the Catch block swallows the
    ''' exception and the remaining deletes and the reset are skipped.
    ''' </summary>
    Friend Shared Sub CancellaPreferenzeUtente()
        Try
            Dim allSet As Boolean = True
            If allSet = True Then
                Dim chiave As String = "DirMod"
                ' Deletes the same value names that CaricaPreferenzeUtente reads, in the same
                ' order.
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "DirDoc"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "ExecBackup"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "BackupTipo"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "BackupStorico"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "PercorsoBackUp"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "ShowTooltip"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "creaCartellaDS"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "IncrOrdine"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "testoFont"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "FontName"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "FontSize"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "FormAutoSize"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "disAeroGlass"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "MsgNonLastVerModValutativo"
                DelHKCUKey(chiave)
            End If

            If allSet = True Then
                Dim chiave As String = "showFileStampa"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "showFileStampaTipo"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "showFileStampaProgramma"
                DelHKCUKey(chiave)
            End If

            If allSet = True Then
                Dim chiave As String = "abilitaNorme"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "abilitaNormeApp"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "abilitaNormePar"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "abilitaProgrammaEsterno"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "abilitaProgrammaEsternoApp"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "abilitaProgrammaEsternoPar"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "arValutazioneAssistita"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "arColoreEtichette"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "arColoreEtichetteA"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "arColoreEtichetteR"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "arColoreEtichetteG"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "arColoreEtichetteB"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "ftColoreEtichette"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "ftColoreEtichetteA"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "ftColoreEtichetteR"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "ftColoreEtichetteG"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "ftColoreEtichetteB"
                DelHKCUKey(chiave)
            End If

            If allSet = True Then
                Dim chiave As String = "showFileImmaginiTipo"
                DelHKCUKey(chiave)
            End If
            If allSet = True Then
                Dim chiave As String = "showFileImmaginiProgramma"
                DelHKCUKey(chiave)
            End If

            ' Defaults are restored only after the deletes, so in-memory preferences match a
            ' registry that no longer has user values.
            SetDefaultPreferenze()
            ImpostaPreferenzaFormMain()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns a width for a secondary window: the main form width minus scostamento when auto-size
    ''' is on and that value is larger than std, then capped by max and raised to min, where 0 means
    ''' no bound. Example: std 600, max 900, width 1200, offset 100 gives 1100, capped to 900. With
    ''' auto-size off or refMainForm Nothing, std is returned.
    ''' </summary>
    Friend Shared Function ResizeFormOrizDaPreferenze(ByVal std As Integer, ByVal min As Integer, ByVal max As Integer, ByVal scostamento As Integer) As Integer
        Dim ris As Integer = std
        Try
            If AppPreferenze.formAutoSize = 1 Then
                Dim newvalue As Integer = refMainForm.Width - scostamento
                If newvalue > std Then
                    ris = newvalue
                End If
                If newvalue > max And Not max = 0 Then
                    ris = max
                End If
                ' The min check runs after the max check, so it wins: a result below min becomes
                ' min even if std was larger.
                If newvalue < min And Not min = 0 Then
                    ris = min
                End If
            End If
        Catch ex As Exception
            ris = std
        End Try
        Return ris
    End Function

    ''' <summary>
    ''' Same rules as the horizontal version, using the main form height, e.g. std 400, min 300,
    ''' height 350, offset 100 gives 250, raised to 300.
    ''' </summary>
    Friend Shared Function ResizeFormVertDaPreferenze(ByVal std As Integer, ByVal min As Integer, ByVal max As Integer, ByVal scostamento As Integer) As Integer
        Dim ris As Integer = std
        Try
            If AppPreferenze.formAutoSize = 1 Then
                Dim newvalue As Integer = refMainForm.Height - scostamento
                If newvalue > std Then
                    ris = newvalue
                End If
                If newvalue > max And Not max = 0 Then
                    ris = max
                End If
                If newvalue < min And Not min = 0 Then
                    ris = min
                End If
            End If
        Catch ex As Exception
            ris = std
        End Try
        Return ris
    End Function

    ''' <summary>
    ''' Centres a window of the given width over the main form: left = form left + (form width -
    ''' size) / 2. Example: form left 100, width 1000, size 600 gives 100 + 200 = 300. A window as
    ''' wide as the form or wider keeps pos.
    ''' </summary>
    Friend Shared Function PosizioneFormOriz(ByVal pos As Integer, ByVal size As Integer) As Integer
        Dim ris As Integer = pos
        Try
            Dim formsize As Integer = refMainForm.Width
            Dim formleft As Integer = refMainForm.Left
            If size < formsize Then
                Dim spazio As Integer = formsize - size
                ' Convert.ToInt32 rounds a .5 result to the nearest even integer, so a gap of 401
                ' gives 200 and a gap of 403 gives 202.
                spazio = Convert.ToInt32(spazio / 2)
                ris = formleft + spazio
            End If

        Catch ex As Exception
            ris = pos
        End Try
        Return ris
    End Function

    ''' <summary>
    ''' Vertical counterpart: top = form top + (form height - size) / 2, e.g. top 50, height 800,
    ''' size 500 gives 200; if refMainForm is Nothing, pos is returned unchanged.
    ''' </summary>
    Friend Shared Function PosizioneFormVert(ByVal pos As Integer, ByVal size As Integer) As Integer
        Dim ris As Integer = pos
        Try
            Dim formsize As Integer = refMainForm.Height
            Dim formtop As Integer = refMainForm.Top
            If size < formsize Then
                Dim spazio As Integer = formsize - size
                spazio = Convert.ToInt32(spazio / 2)
                ris = formtop + spazio
            End If

        Catch ex As Exception
            ris = pos
        End Try
        Return ris
    End Function

#End Region

End Class
