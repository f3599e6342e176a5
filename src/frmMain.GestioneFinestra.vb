Imports RegSw
Imports System
Imports System.Runtime.InteropServices
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinDock
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Eventi di gestione della finestra "

#End Region

#Region " Codice per la gestione delle finestre e dei menu "

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' riflessione dell'oggetto principale
        dsModulo = ClassMain.dlModulo.dsModulo
        ' controllo delle preferenze utente, per la visualizzazione degli effetti Aero Glass
        If ClassMain.AppPreferenze.disAeroGlass = 1 Then
            ControlAero(False)
        End If
        If ClassMain.AppErrore.numero <> 0 Then
            ' Clearing these values means the later file-manager and automatic-open steps are
            ' skipped after a startup error.
            ClassMain.AppStato.fileavvioparametronuovo = ""

            ClassMain.parFileManager.pfmAzione = 0
            ClassMain.parFileManager.pfmPercorsoCompleto = ""
            ClassMain.parFileManager.pfmTipologia = ""
            ClassMain.parFileManager.pfmDescrizione = ""
            MessageBox.Show(ClassMain.AppErrore.descrizione, _
                            ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                            MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
        If ClassMain.Moduli.Count = 0 Then
            ' With no modules, the same values are cleared so no file is opened automatically.
            ClassMain.AppStato.fileavvioparametronuovo = ""

            ClassMain.parFileManager.pfmAzione = 0
            ClassMain.parFileManager.pfmPercorsoCompleto = ""
            ClassMain.parFileManager.pfmTipologia = ""
            ClassMain.parFileManager.pfmDescrizione = ""
            MessageBox.Show("Non sono stati trovati moduli di valutazione validi, verificare l'impostazione dei percorsi nelle preferenze", _
                            ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                            MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
        ' inizializzazione dello stato
        ResetStatoInterfacciaNessunFileAperto()

        ' This runs whether or not the startup checks above failed.
        PreloadOggetti()
        ' reset preventivo dell'oggetto errore (nel caso fosse già stato visualizzato)
        ClassMain.ResetErrore()
        ' gestione del caricamento automatico di un file dalla riga di comando (gestito da parNomeFile)
        ' verifica di chiamata con parametri da "file manager"
        If ClassMain.parFileManager.pfmAzione = 1 Then
            ClassMain.AppStato.fileavvioparametronuovo = ClassMain.NuovoModuloSalvataggioDaFileManager()
        End If
        ' verifica di apertura automatica di un file in avvio del programma (condizione non soddisfatta in questo caso)
        If ClassMain.AppStato.fileavvioparametronuovo <> "" Then
            ' The step size must be set before the bar is handed over and loading starts.
            ClassMain.incrementoPB = 1
            Dim sv As New FrmProgressBar
            ' mostro il form in modalità Show (non sequente)
            ' per evitare interferenze col caricamento del file
            sv.Left = (Me.Left + ((Me.Width - sv.Width) / 2))
            sv.Top = (Me.Top + ((Me.Height - sv.Height) / 2))
            Application.DoEvents()
            sv.Text = "Caricamento file in corso...."
            sv.pbarOperazione.Value = 0
            ' The bar must be published before ControllerApertura so the loading code can advance
            ' it.
            ClassMain.pbarOperazioneShared = sv.pbarOperazione
            ' Show rather than ShowDialog keeps the load on this same thread; the DoEvents calls
            ' let the window paint between steps.
            sv.Show()

            ClassMain.ControllerApertura()
            ' Both a zero error number and a non-empty resolved file are needed; otherwise the
            ' tree is not filled and the interface stays in the no-file state.
            If ClassMain.AppErrore.numero = 0 And ClassMain.filedaaprire <> "" Then

                ' gestione dei valori di default per i parametri mancanti
                If ClassMain.parFileManager.pfmAzione = 1 Then
                    ' Only in the file-manager case; both description setters receive the same
                    ' pfmDescrizione.
                    ClassMain.ImpostaTipologiaFile(ClassMain.parFileManager.pfmTipologia)
                    ClassMain.ImpostaTipologiaFileDescrizioneElementiCompilativi(ClassMain.parFileManager.pfmDescrizione)
                    ClassMain.ImpostaTipologiaFileDescrizioneCopertina(ClassMain.parFileManager.pfmDescrizione)
                End If

                ClassMain.IncrementoProgressBar()

                FillObjTree(0)
                ' procedura di completamento della progress bar (verifica che la somma degli incrementi sulla progress bar
                ' arrivi a 100 (progress bar completa)
                ' completamento progresses bar/ 
                ' completameno procedura di caricamento albero
                ClassMain.CompletaProgressBar()
                ' Lets the completed bar paint before the window goes away.
                Application.DoEvents()
                sv.Close()

                StatoInterfacciaFileAperto()
            Else
                ClassMain.CompletaProgressBar()
                Application.DoEvents()
                sv.Close()
                If ClassMain.AppErrore.numero <> 0 Then
                    MessageBox.Show(ClassMain.AppErrore.descrizione, _
                                    ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
            End If
            ' visualizzazione ulteriore messaggio per i problemi di validazione del file, ma non bloccante per l'apertura (l'errore è NOERRORE)
            If ClassMain.messaggiofiledaaprire <> "" Then
                MessageBox.Show(ClassMain.messaggiofiledaaprire, _
                                ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                                MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)

            End If
        End If
        ' sezione di visualizzazione necessaria per la questione visual free 13/04/2011
        ClassMain.AppPreferenze.showTooltip = 0

        If ClassMain.AppPreferenze.showTooltip = 1 Then
            Dim sv As New FrmTooltip
            ' gestione della variabile univoca
            ClassMain.AppStato.istanzaFrmTooltip = sv
            ' mostro il form in modalità Show (non sequente)
            ' per evitare interferenze col caricamento del file
            sv.Show()
        Else
            ClassMain.AppStato.istanzaFrmTooltip = Nothing
        End If


    End Sub

    Private Sub NuovoFileSalvataggio()
        ' inizializzazione dello stato
        ResetStatoInterfacciaNessunFileAperto()
        ' impostazione di questa variabile per il salvataggio dello stato dell'interfaccia
        Dim statoPartenza As String = ""
        ' Any error left by this step is cleared below, so only errors from the loading itself are
        ' reported.
        statoPartenza = ClassMain.NuovoModuloSalvataggio()
        ' reset preventivo dell'oggetto errore (nel caso fosse già stato visualizzato)
        ClassMain.ResetErrore()
        ' When empty, fileavvioparametronuovo keeps whatever it already held, and that value
        ' decides whether a load follows.
        If statoPartenza <> "" Then
            ClassMain.AppStato.fileavvioparametronuovo = statoPartenza
        End If
        ' verifica di apertura automatica di un file in avvio del programma (condizione non soddisfatta in questo caso)
        If ClassMain.AppStato.fileavvioparametronuovo <> "" Then
            ClassMain.incrementoPB = 1
            Dim sv As New FrmProgressBar
            ' mostro il form in modalità Show (non sequente)
            ' per evitare interferenze col caricamento del file
            sv.Left = (Me.Left + ((Me.Width - sv.Width) / 2))
            sv.Top = (Me.Top + ((Me.Height - sv.Height) / 2))
            Application.DoEvents()
            sv.Text = "Caricamento file in corso...."
            sv.pbarOperazione.Value = 0
            ClassMain.pbarOperazioneShared = sv.pbarOperazione
            sv.Show()
            ClassMain.ControllerApertura()
            If ClassMain.AppErrore.numero = 0 And ClassMain.filedaaprire <> "" Then
                ClassMain.IncrementoProgressBar()
                FillObjTree(0)
                ' procedura di completamento della progress bar (verifica che la somma degli incrementi sulla progress bar
                ' arrivi a 100 (progress bar completa)
                ' completamento progresses bar/ 
                ' completameno procedura di caricamento albero
                ClassMain.CompletaProgressBar()
                Application.DoEvents()
                sv.Close()
                StatoInterfacciaFileAperto()

            Else
                ClassMain.CompletaProgressBar()
                Application.DoEvents()
                sv.Close()
                If ClassMain.AppErrore.numero <> 0 Then
                    MessageBox.Show(ClassMain.AppErrore.descrizione, _
                                    ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
            End If
            ' visualizzazione ulteriore messaggio per i problemi di validazione del file, ma non bloccante per l'apertura (l'errore è NOERRORE)
            If ClassMain.messaggiofiledaaprire <> "" Then
                MessageBox.Show(ClassMain.messaggiofiledaaprire, _
                                ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                                MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            End If
        End If

    End Sub

    Private Sub NuovoFileConvSalvataggio()
        ' inizializzazione dello stato
        ResetStatoInterfacciaNessunFileAperto()
        ' impostazione di questa variabile per il salvataggio dello stato dell'interfaccia
        Dim statoPartenza As String = ""
        ' Uses the same creation call as NuovoFileSalvataggio, and the rest of the sequence is the
        ' same too.
        statoPartenza = ClassMain.NuovoModuloSalvataggio()
        ' reset preventivo dell'oggetto errore (nel caso fosse già stato visualizzato)
        ClassMain.ResetErrore()
        If statoPartenza <> "" Then
            ClassMain.AppStato.fileavvioparametronuovo = statoPartenza
        End If
        ' verifica di apertura automatica di un file in avvio del programma (condizione non soddisfatta in questo caso)
        If ClassMain.AppStato.fileavvioparametronuovo <> "" Then
            ClassMain.incrementoPB = 1
            Dim sv As New FrmProgressBar
            ' mostro il form in modalità Show (non sequente)
            ' per evitare interferenze col caricamento del file
            sv.Left = (Me.Left + ((Me.Width - sv.Width) / 2))
            sv.Top = (Me.Top + ((Me.Height - sv.Height) / 2))
            Application.DoEvents()
            sv.Text = "Caricamento file in corso...."
            sv.pbarOperazione.Value = 0
            ClassMain.pbarOperazioneShared = sv.pbarOperazione
            sv.Show()
            ClassMain.ControllerApertura()
            If ClassMain.AppErrore.numero = 0 And ClassMain.filedaaprire <> "" Then
                ClassMain.IncrementoProgressBar()
                FillObjTree(0)
                ' procedura di completamento della progress bar (verifica che la somma degli incrementi sulla progress bar
                ' arrivi a 100 (progress bar completa)
                ' completamento progresses bar/ 
                ' completameno procedura di caricamento albero
                ClassMain.CompletaProgressBar()
                Application.DoEvents()
                sv.Close()
                StatoInterfacciaFileAperto()

            Else
                ClassMain.CompletaProgressBar()
                Application.DoEvents()
                sv.Close()
                If ClassMain.AppErrore.numero <> 0 Then
                    MessageBox.Show(ClassMain.AppErrore.descrizione, _
                                    ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
            End If
            ' visualizzazione ulteriore messaggio per i problemi di validazione del file, ma non bloccante per l'apertura (l'errore è NOERRORE)
            If ClassMain.messaggiofiledaaprire <> "" Then
                MessageBox.Show(ClassMain.messaggiofiledaaprire, _
                                ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                                MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            End If
        End If

    End Sub


    Private Sub ApriFileSalvataggio()
        ' inizializzazione dello stato
        ResetStatoInterfacciaNessunFileAperto()
        ' impostazione di questa variabile per il salvataggio dello stato dell'interfaccia
        Dim statoPartenza As String = ""
        ' An empty result, as when no file is chosen, leaves fileavvioparametronuovo as it was.
        statoPartenza = ClassMain.ApriModuloSalvataggio()
        ' reset preventivo dell'oggetto errore (nel caso fosse già stato visualizzato)
        ClassMain.ResetErrore()
        If statoPartenza <> "" Then
            ClassMain.AppStato.fileavvioparametronuovo = statoPartenza
        End If
        ' verifica di apertura automatica di un file in avvio del programma (condizione non soddisfatta in questo caso)
        If ClassMain.AppStato.fileavvioparametronuovo <> "" Then
            ClassMain.incrementoPB = 1
            Dim sv As New FrmProgressBar
            ' mostro il form in modalità Show (non sequente)
            ' per evitare interferenze col caricamento del file
            sv.Left = (Me.Left + ((Me.Width - sv.Width) / 2))
            sv.Top = (Me.Top + ((Me.Height - sv.Height) / 2))
            Application.DoEvents()
            sv.Text = "Caricamento file in corso...."
            sv.pbarOperazione.Value = 0
            ClassMain.pbarOperazioneShared = sv.pbarOperazione
            sv.Show()

            ClassMain.ControllerApertura()
            If ClassMain.AppErrore.numero = 0 And ClassMain.filedaaprire <> "" Then
                ClassMain.IncrementoProgressBar()
                FillObjTree(0)
                ' procedura di completamento della progress bar (verifica che la somma degli incrementi sulla progress bar
                ' arrivi a 100 (progress bar completa)
                ' completamento progresses bar/ 
                ' completameno procedura di caricamento albero
                ClassMain.CompletaProgressBar()
                Application.DoEvents()
                sv.Close()
                StatoInterfacciaFileAperto()

            Else
                ClassMain.CompletaProgressBar()
                Application.DoEvents()
                sv.Close()
                ' Error 2000 is not shown when opening, while the new-file paths show every
                ' non-zero error.
                If ClassMain.AppErrore.numero <> 0 And ClassMain.AppErrore.numero <> 2000 Then
                    MessageBox.Show(ClassMain.AppErrore.descrizione, _
                                    ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
            End If
            ' visualizzazione ulteriore messaggio per i problemi di validazione del file, ma non bloccante per l'apertura (l'errore è NOERRORE)
            If ClassMain.messaggiofiledaaprire <> "" Then
                MessageBox.Show(ClassMain.messaggiofiledaaprire, _
                                ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                                MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            End If
        End If

    End Sub

    ''' <summary>
    ''' The recent path is used directly in place of a file dialog, then loaded through the same
    ''' sequence as ApriFileSalvataggio.
    ''' </summary>
    Private Sub ApriFileDocumentoRecente(ByVal fileDocumentoRecente As String)
        ' inizializzazione dello stato
        ResetStatoInterfacciaNessunFileAperto()
        ' impostazione di questa variabile per il salvataggio dello stato dell'interfaccia
        Dim statoPartenza As String = ""
        statoPartenza = fileDocumentoRecente
        ' reset preventivo dell'oggetto errore (nel caso fosse già stato visualizzato)
        ClassMain.ResetErrore()
        If statoPartenza <> "" Then
            ClassMain.AppStato.fileavvioparametronuovo = statoPartenza
        End If
        ' verifica di apertura automatica di un file in avvio del programma (condizione non soddisfatta in questo caso)
        If ClassMain.AppStato.fileavvioparametronuovo <> "" Then
            ClassMain.incrementoPB = 1
            Dim sv As New FrmProgressBar
            ' mostro il form in modalità Show (non sequente)
            ' per evitare interferenze col caricamento del file
            sv.Left = (Me.Left + ((Me.Width - sv.Width) / 2))
            sv.Top = (Me.Top + ((Me.Height - sv.Height) / 2))
            Application.DoEvents()
            sv.Text = "Caricamento file in corso...."
            sv.pbarOperazione.Value = 0
            ClassMain.pbarOperazioneShared = sv.pbarOperazione
            sv.Show()

            ClassMain.ControllerApertura()
            If ClassMain.AppErrore.numero = 0 And ClassMain.filedaaprire <> "" Then
                ClassMain.IncrementoProgressBar()
                FillObjTree(0)
                ' procedura di completamento della progress bar (verifica che la somma degli incrementi sulla progress bar
                ' arrivi a 100 (progress bar completa)
                ' completamento progresses bar/ 
                ' completameno procedura di caricamento albero
                ClassMain.CompletaProgressBar()
                Application.DoEvents()
                sv.Close()
                StatoInterfacciaFileAperto()

            Else
                ClassMain.CompletaProgressBar()
                Application.DoEvents()
                sv.Close()
                ' As in ApriFileSalvataggio, error 2000 produces no message.
                If ClassMain.AppErrore.numero <> 0 And ClassMain.AppErrore.numero <> 2000 Then
                    MessageBox.Show(ClassMain.AppErrore.descrizione, _
                                    ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
            End If
            ' visualizzazione ulteriore messaggio per i problemi di validazione del file, ma non bloccante per l'apertura (l'errore è NOERRORE)
            If ClassMain.messaggiofiledaaprire <> "" Then
                MessageBox.Show(ClassMain.messaggiofiledaaprire, _
                                ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                                MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            End If
        End If

    End Sub

    ' componetutto ComponiCodificaElementoSelezionato
    Private Function ComponiCodificaElementoSelezionato() As String
        Dim sret As String = ""
        Try
            ' The string is built as own type and id first, then the parents' type and id pairs,
            ' e.g. a paragraph 3 under section 1, chapter 2, requirement 5 gives
            ' "PAR,3,SEC,1,CAC,2,REC,5". EffettuaMovimento reads these fields by position, and the
            ' string is also the lookup key into IndiceElementiHT, so the layout must stay the
            ' same in all three places.
            Select Case ClassMain.ElementoSelezionato.eleTipo
                Case "SEZIONE"
                    ' INIZIO GESTIONE ELEMENTO COMPILATIVO
                    Select Case ClassMain.ElementoSelezionato.eleTipoSezione
                        Case "SEC"
                            sret = "SEC" + "," + ClassMain.ElementoSelezionato.eleSezione
                        Case "SEV"
                            sret = "SEV" + "," + ClassMain.ElementoSelezionato.eleSezione
                    End Select
                    ' QUI FINISCE LA GESTIONE DELL'ELEMENTO COMPILATIVO
                Case "CAPITOLO"
                    Select Case ClassMain.ElementoSelezionato.eleTipoCapitolo
                        Case "CAC"
                            sret = "CAC" + "," + ClassMain.ElementoSelezionato.eleCapitolo + ","
                            sret += "SEC" + "," + ClassMain.ElementoSelezionato.eleSezione
                        Case "CAV"
                            sret = "CAV" + "," + ClassMain.ElementoSelezionato.eleCapitolo + ","
                            sret += "SEV" + "," + ClassMain.ElementoSelezionato.eleSezione
                    End Select
                Case "REQUISITO"
                    Select Case ClassMain.ElementoSelezionato.eleTipoRequisito
                        Case "REC"
                            sret = "REC" + "," + ClassMain.ElementoSelezionato.eleRequisito + ","
                            sret += "SEC" + "," + ClassMain.ElementoSelezionato.eleSezione + ","
                            sret += "CAC" + "," + ClassMain.ElementoSelezionato.eleCapitolo
                        Case "REV"
                            sret = "REV" + "," + ClassMain.ElementoSelezionato.eleRequisito + ","
                            sret += "SEV" + "," + ClassMain.ElementoSelezionato.eleSezione + ","
                            sret += "CAV" + "," + ClassMain.ElementoSelezionato.eleCapitolo
                    End Select
                Case "COMMA"
                    ' A comma always carries the SEV/CAV/REV parent codes, whatever the stored
                    ' parent types are.
                    sret = "COM" + "," + ClassMain.ElementoSelezionato.eleComma + ","
                    sret += "SEV" + "," + ClassMain.ElementoSelezionato.eleSezione + ","
                    sret += "CAV" + "," + ClassMain.ElementoSelezionato.eleCapitolo + ","
                    sret += "REV" + "," + ClassMain.ElementoSelezionato.eleRequisito

                Case "PARAGRAFO"
                    ' A paragraph always carries the SEC/CAC/REC parent codes.
                    sret = "PAR" + "," + ClassMain.ElementoSelezionato.eleParagrafo + ","
                    sret += "SEC" + "," + ClassMain.ElementoSelezionato.eleSezione + ","
                    sret += "CAC" + "," + ClassMain.ElementoSelezionato.eleCapitolo + ","
                    sret += "REC" + "," + ClassMain.ElementoSelezionato.eleRequisito
            End Select
        Catch ex As Exception
            ' Any failure, like an unknown eleTipo or sub-type, yields an empty string, which
            ' makes both movement routines do nothing.
            sret = ""
        End Try
        Return sret
    End Function

    Private Sub EffettuaMovimento(ByVal elemento As String)
        ' Movement is ignored until the current view reports its handling finished.
        If ClassMain.ElementoSelezionato.eleVisualizzazioneGestioneTerminata = 1 Then
            If elemento <> "" Then
                Dim tuori() As String
                Dim stuori As String
                Dim suori As String

                stuori = elemento
                suori = stuori
                ' An id that itself contains a comma would shift every following field, and a
                ' string with fewer fields than the case reads throws an exception that is not
                ' caught here.
                tuori = suori.Split(",")
                ' Only the fields listed for each type are overwritten, so moving to a chapter
                ' leaves the previous requirement, paragraph and comma values in place.
                Select Case tuori(0)
                    Case "SEC"
                        ClassMain.ElementoSelezionato.eleTipo = "SEZIONE"
                        ClassMain.ElementoSelezionato.eleTipoSezione = tuori(0)
                        ClassMain.ElementoSelezionato.eleSezione = tuori(1)
                    Case "SEV"
                        ClassMain.ElementoSelezionato.eleTipo = "SEZIONE"
                        ClassMain.ElementoSelezionato.eleTipoSezione = tuori(0)
                        ClassMain.ElementoSelezionato.eleSezione = tuori(1)
                    Case "CAC"
                        ClassMain.ElementoSelezionato.eleTipo = "CAPITOLO"
                        ClassMain.ElementoSelezionato.eleTipoSezione = tuori(2)
                        ClassMain.ElementoSelezionato.eleSezione = tuori(3)
                        ClassMain.ElementoSelezionato.eleTipoCapitolo = tuori(0)
                        ClassMain.ElementoSelezionato.eleCapitolo = tuori(1)
                    Case "CAV"
                        ClassMain.ElementoSelezionato.eleTipo = "CAPITOLO"
                        ClassMain.ElementoSelezionato.eleTipoSezione = tuori(2)
                        ClassMain.ElementoSelezionato.eleSezione = tuori(3)
                        ClassMain.ElementoSelezionato.eleTipoCapitolo = tuori(0)
                        ClassMain.ElementoSelezionato.eleCapitolo = tuori(1)
                    Case "REC"
                        ClassMain.ElementoSelezionato.eleTipo = "REQUISITO"
                        ClassMain.ElementoSelezionato.eleTipoSezione = tuori(2)
                        ClassMain.ElementoSelezionato.eleSezione = tuori(3)
                        ClassMain.ElementoSelezionato.eleTipoCapitolo = tuori(4)
                        ClassMain.ElementoSelezionato.eleCapitolo = tuori(5)
                        ClassMain.ElementoSelezionato.eleTipoRequisito = tuori(0)
                        ClassMain.ElementoSelezionato.eleRequisito = tuori(1)
                    Case "REV"
                        ClassMain.ElementoSelezionato.eleTipo = "REQUISITO"
                        ClassMain.ElementoSelezionato.eleTipoSezione = tuori(2)
                        ClassMain.ElementoSelezionato.eleSezione = tuori(3)
                        ClassMain.ElementoSelezionato.eleTipoCapitolo = tuori(4)
                        ClassMain.ElementoSelezionato.eleCapitolo = tuori(5)
                        ClassMain.ElementoSelezionato.eleTipoRequisito = tuori(0)
                        ClassMain.ElementoSelezionato.eleRequisito = tuori(1)
                    Case "PAR"

                        ClassMain.ElementoSelezionato.eleTipo = "PARAGRAFO"
                        ClassMain.ElementoSelezionato.eleTipoSezione = tuori(2)
                        ClassMain.ElementoSelezionato.eleSezione = tuori(3)
                        ClassMain.ElementoSelezionato.eleTipoCapitolo = tuori(4)
                        ClassMain.ElementoSelezionato.eleCapitolo = tuori(5)
                        ClassMain.ElementoSelezionato.eleTipoRequisito = tuori(6)
                        ClassMain.ElementoSelezionato.eleRequisito = tuori(7)

                        ClassMain.ElementoSelezionato.eleTipoParagrafo = tuori(0)
                        ClassMain.ElementoSelezionato.eleParagrafo = tuori(1)

                    Case "COM"
                        ClassMain.ElementoSelezionato.eleTipo = "COMMA"
                        ClassMain.ElementoSelezionato.eleTipoSezione = tuori(2)
                        ClassMain.ElementoSelezionato.eleSezione = tuori(3)
                        ClassMain.ElementoSelezionato.eleTipoCapitolo = tuori(4)
                        ClassMain.ElementoSelezionato.eleCapitolo = tuori(5)
                        ClassMain.ElementoSelezionato.eleTipoRequisito = tuori(6)
                        ClassMain.ElementoSelezionato.eleRequisito = tuori(7)

                        ClassMain.ElementoSelezionato.eleTipoComma = tuori(0)
                        ClassMain.ElementoSelezionato.eleComma = tuori(1)
                End Select
                ' This runs for any non-empty string, even when the first field matches no case
                ' and nothing was changed.
                ControllerVisualizzazione()
            End If
        End If
    End Sub

    ' componetutto EffettuaMovimentoCollegamentiFiles
    Private Sub EffettuaMovimentoCollegamentiFiles(ByVal elemento As String, ByVal tipo As String)
        Try
            Select Case tipo
                ' An unknown tipo does nothing, and any exception from the called routines is
                ' swallowed here.
                Case "COP"
                    MostraCopertina()
                Case "ZONE"
                    MostraGestioneZone()
                Case "PITT"
                    MostraPittogrammi()
                Case "INT"
                    MostraIntestazione()
                Case "DOA"
                    MostraDocumentiAllegati()
                ' AR, ARC and FT all go to EffettuaMovimento with the same codification string.
                Case "AR"
                    ' supporto di AR  e ARC
                    EffettuaMovimento(elemento)
                Case "ARC"
                    ' supporto di AR e ARC
                    EffettuaMovimento(elemento)
                Case "FT"
                    EffettuaMovimento(elemento)
            End Select
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MovimentoIndietro()
        Dim ind As Integer
        Dim k As Integer
        Dim s As ClassMain.StrIndiceElementi
        Try
            Dim codele As String
            codele = ComponiCodificaElementoSelezionato()
            If codele <> "" Then
                ind = -1
                ' The current item's position comes from IndiceElementiHT, and the scan starts one
                ' entry before it.
                ind = CInt(ClassMain.IndiceElementiHT(codele)) - 1
                If ind > -1 Then
                    ' Sections, chapters and requirements are skipped; only a comma or paragraph
                    ' is a stop. If entry 9 is a REC, 8 a CAV and 7 a PAR, a move from 10 lands on
                    ' 7; from position 0 nothing moves.
                    For k = ind To 0 Step -1
                        s = ClassMain.IndiceElementi(k)
                        If s.tipoElemento = "COM" Or s.tipoElemento = "PAR" Then
                            EffettuaMovimento(s.codificaElemento)
                            Exit For
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MovimentoAvanti()
        Dim ind As Integer
        Dim k As Integer
        Dim s As ClassMain.StrIndiceElementi
        Try
            Dim codele As String
            codele = ComponiCodificaElementoSelezionato()
            If codele <> "" Then
                ind = -1
                ' The scan starts one entry after the current item.
                ind = CInt(ClassMain.IndiceElementiHT(codele)) + 1
                If ind <= ClassMain.IndiceElementi.Count - 1 Then
                    ' If no comma or paragraph follows up to Count - 1, the selection stays where
                    ' it is.
                    For k = ind To ClassMain.IndiceElementi.Count - 1
                        s = ClassMain.IndiceElementi(k)
                        If s.tipoElemento = "COM" Or s.tipoElemento = "PAR" Then
                            EffettuaMovimento(s.codificaElemento)
                            Exit For
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            ' procedura temporanea similmente a componetutto
        End Try
    End Sub

    Private Sub MostraDocumentiRecenti()
        ' Cleared first so that closing the dialog without a choice opens nothing.
        ClassMain.AppStato.drDocumentoRecente = ""
        Dim sv As New FrmDocumentiRecenti
        sv.ShowDialog()
        If ClassMain.AppStato.drDocumentoRecente <> "" Then
            ApriFileDocumentoRecente(ClassMain.AppStato.drDocumentoRecente)
        End If
    End Sub

    Private Sub MostraPreferenze()
        Dim sv As New FrmPreferenze
        sv.ShowDialog()
    End Sub


    Private Sub MostraGestioneZone()
        ' richiamo della funzione che prepara i dati per la gestione delle zone
        CaricaGestioneZone()
        Dim sv As New FrmZone
        sv.ShowDialog()
    End Sub

    Private Sub MostraOperazioni()
        ' Loaded before the dialog is built, as in the other Mostra routines.
        CaricaOperazioni()
        Dim sv As New FrmGestioneOperazioni
        sv.ShowDialog()
    End Sub

    Private Sub MostraFasiVita()
        CaricaFasiVita()
        Dim sv As New FrmGestioneFasiVita
        sv.ShowDialog()
    End Sub

    Private Sub MostraModelli()
        CaricaModelli()
        Dim sv As New FrmGestioneModelli
        sv.ShowDialog()
    End Sub

    Private Sub MostraMisRischio()
        CaricaMisRischio()
        Dim sv As New FrmGestioneMisRischi
        sv.ShowDialog()
    End Sub

    Private Sub MostraPittogrammi()
        CaricaPittogrammi()
        Dim sv As New FrmGestionePitt
        sv.ShowDialog()
    End Sub

    Private Sub MostraStampa()
        ' preparazione dell'indice valutazione
        ElaboraIndiceValutazione()
        Dim sv As New FrmStampa
        sv.ShowDialog()
    End Sub


#End Region


End Class
