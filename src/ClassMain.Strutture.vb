' Holds the data structures that ClassMain and the forms use for settings, preferences, archive
' entries, wizard state, evaluation-module metadata and a shared status record, plus shared
' helpers built on them. The image helpers open a file and report success as a Boolean. The
' recent-documents helpers keep ListaDocumentiRecenti in step with up to ten per-user registry
' values named drFile1 to drFile10, where drFile1 is the newest. The file-typology helpers read
' and write the TipologiaFile row of the Variabili table in dlSalvataggio.dsSalvataggio, and
' CaricaDatiTipologiaFile must fill that table before the read helpers can find the row.
' CaricaPersonalizzazioni fills AppPersonalizzazioni from a text file of lines that each start
' with a three-letter code, and many helpers here swallow exceptions and fall back to defaults.
Imports System.Runtime.InteropServices
Imports System.data.OleDb
Imports RegSw
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Runtime.InteropServices.Marshal

Partial Public Class ClassMain

#Region " Strutture interne "

    Friend Structure StrAnteprimaImmagine
        Dim aiFile As String
        Dim aiPercorso As String
        Dim aiPercorsoDs As String
    End Structure

    Friend Structure StrAnteprimaNorme
        Dim anUnicei As String
        Dim anEn As String
        Dim anIso As String
        Dim anNumero As String
        Dim anRevisione As String
    End Structure


    ''' <summary>
    ''' pathApp and pathDocumentazione serve as base folders for the personalization, image and
    ''' documentation lookups in CaricaPersonalizzazioni, and the colour is kept as four separate
    ''' integers rather than as a Color value.
    ''' </summary>
    Friend Structure StrAppDefault
        Dim pathModuliValutativi As String
        Dim pathModuliSalvataggio As String
        Dim pathTemp As String
        Dim pathApp As String
        Dim pathDocumentazione As String
        Dim fontName As String
        Dim fontSize As Single
        Dim AColore As Integer
        Dim RColore As Integer
        Dim GColore As Integer
        Dim BColore As Integer
    End Structure
    ''' <summary>
    ''' filePersonalizzazioni and fileDocumentazione are file names joined onto AppDefault folders
    ''' in CaricaPersonalizzazioni, and nomeApplicazioneVisualizzazione is the caption of the error
    ''' boxes shown by the ImpostaTipologiaFile methods.
    ''' </summary>
    Friend Structure StrAppPreImpostazioni
        Dim versioneSchemaModuliValutativi As Integer
        Dim versioneSchemaModuliSalvataggio As Integer
        Dim nomeSoftware As String
        Dim nomeSoftwareChiaveHardware As String
        Dim nomeModuloValutativo As String
        Dim nomeModuloSalvataggio As String
        Dim linguaApplicazione As String
        Dim nomeApplicazioneVisualizzazione As String
        Dim registroNodoAzienda As String
        Dim registroNodoSoftware As String
        Dim fileDocumentazione As String
        Dim indirizzoSitoWebCyleLix As String
        Dim indirizzoSitoWebCylelixAggiornamenti As String
        Dim fileGuidaInLinea As String
        Dim fileTutorial As String
        Dim versioneMaggioreSoftware As String
        Dim versioneMaggioreChiaveHardware As Integer
        Dim versioneMinoreChiaveHardware As Integer
        Dim filePersonalizzazioni As String
    End Structure
    Friend Structure StrAppPreferenze
        Dim execBackup As Integer
        Dim backupTipo As Integer
        Dim backupStorico As Integer
        Dim percorsoBackUp As String
        Dim showTooltip As Integer
        Dim creaCartellaDS As Integer
        Dim incrOrdine As Integer
        Dim testoFont As String
        Dim testoFontName As String
        Dim testoFontSize As Single
        Dim formAutoSize As Integer
        Dim msgNonLastVerModValutativo As Integer
        Dim disAeroGlass As Integer
        Dim showFileStampa As Integer
        Dim showFileStampaTipo As Integer
        Dim showFileStampaProgramma As String
        Dim abilitaNorme As Integer
        Dim abilitaNormeApp As String
        Dim abilitaNormePar As String
        Dim abilitaProgrammaEsterno As Integer
        Dim abilitaProgrammaEsternoApp As String
        Dim abilitaProgrammaEsternoPar As String
        Dim arColoreEtichette As String
        Dim arColoreEtichetteA As Integer
        Dim arColoreEtichetteR As Integer
        Dim arColoreEtichetteG As Integer
        Dim arColoreEtichetteB As Integer
        Dim arValutazioneAssistita As Integer
        Dim ftColoreEtichette As String
        Dim ftColoreEtichetteA As Integer
        Dim ftColoreEtichetteR As Integer
        Dim ftColoreEtichetteG As Integer
        Dim ftColoreEtichetteB As Integer
        Dim showFileImmaginiTipo As Integer
        Dim showFileImmaginiProgramma As String
    End Structure
    Friend Structure StrArchivioAllegati
        Dim aaNumero As String
        Dim aaDenominazione As String
        Dim aaIdentificativo As String
        Dim aaCollocazione As String
        Dim aaContenuto As String
    End Structure
    Friend Structure StrArchivioDirettive
        Dim adRiferimento As String
        Dim adTitolo As String
        Dim adTipo As String
    End Structure
    Friend Structure StrArchivioDisposizioni
        Dim adRiferimento As String
        Dim adTitolo As String
        Dim adTipo As String
    End Structure
    Friend Structure StrArchivioNorme
        Dim anRiferimento As String
        Dim anTitolo As String
        Dim anTipo As String
    End Structure
    ''' <summary>
    ''' Carries a type tag and exactly twenty numbered text slots, so a copied item can hold at most
    ''' twenty text values.
    ''' </summary>
    Friend Structure StrClipboard
        Dim cliTipo As String
        Dim cliTesto01 As String
        Dim cliTesto02 As String
        Dim cliTesto03 As String
        Dim cliTesto04 As String
        Dim cliTesto05 As String
        Dim cliTesto06 As String
        Dim cliTesto07 As String
        Dim cliTesto08 As String
        Dim cliTesto09 As String
        Dim cliTesto10 As String
        Dim cliTesto11 As String
        Dim cliTesto12 As String
        Dim cliTesto13 As String
        Dim cliTesto14 As String
        Dim cliTesto15 As String
        Dim cliTesto16 As String
        Dim cliTesto17 As String
        Dim cliTesto18 As String
        Dim cliTesto19 As String
        Dim cliTesto20 As String
    End Structure
    Friend Structure StrCodificaXML
        Public strInput As String
        Public strTemp As String
        Public strOutput As String
    End Structure
    Friend Structure StrControlloFiles
        Dim cfTipo As String
        Dim cfTidoDescrizione As String
        Dim cfCodificaElemento As String
        Dim cfDescrizioneElemento As String
        Dim cfFile As String
        Dim cfPercorso As String
        Dim cfPercorsoCartellaDocs As String
        Dim cfPercorsoReale As String
        Dim cfEsiste As Boolean
        Dim cfCompatibilita As String
    End Structure
    Friend Structure StrConversione
        Dim conFileOrigine As String
        Dim conFileDestinazione As String
        Dim conSequenzaWizard As Integer
        Dim conEsecuzioneConversioneInCorso As Boolean
        Dim conEsecuzioneConversioneInCorsoAnnullata As Boolean
    End Structure
    ''' <summary>
    ''' Each entry keeps the full path as stored in the registry, plus the two parts that
    ''' ScorporaFilePercorso returns for modes 0 and 2 of that same path.
    ''' </summary>
    Friend Structure StrDocumentiRecenti
        Dim drFile As String
        Dim drPercorso As String
        Dim drPercorsoCompleto As String
    End Structure
    Friend Structure StrDescrizioniElemento
        Dim deseleSezione As String
        Dim deseleCapitolo As String
        Dim deseleRequisito As String
        Dim deselePararagrafo As String
        Dim deseleComma As String
    End Structure
    Friend Structure StrErrore
        Dim numero As Integer
        Dim descrizione As String
    End Structure
    Friend Structure StrImportazione
        Dim impFileAnalisi As String
        Dim impFileFascicolo As String
        Dim impFileDestinazione As String
        Dim impSequenzaWizard As Integer
        Dim impEsecuzioneImportazioneInCorso As Boolean
        Dim impEsecuzioneImportazioneInCorsoAnnullata As Boolean
        Dim impSelezioneImportazioneSezioneUno As String
    End Structure
    Friend Structure StrDocumentazioni
        Dim docNumero As Integer
        Dim docTitolo As String
        Dim docTipo As String
        Dim docFile As String
    End Structure
    Friend Structure StrRegistrazione
        Dim regUtenteLicenza As String
        Dim regUtenteCodiceSeriale As String
        Dim regCodiceSeriale As String
        Dim regModalita As String
        Dim regTipologia As String
        Dim regSerialeHW As String
    End Structure

#End Region

#Region " Distribuzione "

    Friend Structure StrFilesDistribuzione
        Dim fdFileOrigine As String
        Dim fdPercorsoOrigine As String
        Dim fdPercorsoOrigineReale As String
        Dim fdFileOrigineEsiste As Boolean
        Dim fdPercorsoDestinazione As String
        Dim fdFileDestinazione As String
        Dim fdFileCopiato As Boolean
    End Structure
    Friend Structure StrDistribuzione
        Dim disFile As String
        Dim disCartella As String
        Dim disSequenzaWizard As Integer
        Dim disEsecuzioneDistribuzioneInCorso As Boolean
        Dim disEsecuzioneDistribuzioneInCorsoAnnullata As Boolean
        Dim disApriCartella As Boolean
        Dim disRimuoviPercorsiOriginali As Boolean
    End Structure

#End Region

#Region " Stampa "

    Friend Structure StrIndiceElementi
        Dim tipoElemento As String
        Dim codificaElemento As String
        Dim descrizioneElemento As String
        Dim indiceElemento As Integer
        Dim codificaElementoPadre As String
        Dim stampabile As Boolean
        Dim tipoComma As String
        Dim codiceComma As String
        Dim arrStato As Integer
        Dim arrRisultato As Integer
        Dim arrForzatura As Integer
        Dim arrEsclusioneVA As Integer
        Dim araStato As Integer
        Dim araRisultato As Integer
        Dim ftrStato As Integer
        Dim ftrRisultato As Integer
        Dim reqArStato As Integer
        Dim reqArRisultato As Integer
        Dim reqFtStato As Integer
        Dim reqFtRisultato As Integer
        ' Dati Stampa
        Dim stampaTipo As String
        Dim stampaNumero As String
        Dim stampaTitolo As String
        Dim stampaDescrizione As String
    End Structure
    Friend Structure StrStampa
        Dim staTipo As String
        Dim staTipoDescrizione As String
        Dim staFile As String
        Dim staSequenzaWizard As Integer
        Dim staEsecuzioneStampaInCorso As Boolean
        Dim staEsecuzioneStampaInCorsoAnnullata As Boolean
        Dim staControlloFilesEseguito As Boolean
        Dim staFontStampa As String
        Dim staApriFile As Boolean
        Dim staApriCartella As Boolean
    End Structure

#End Region

#Region " Modulo valutativo "

    Friend Structure StrElemento
        Dim eleTipo As String
        Dim eleTipoSezione As String
        Dim eleSezione As String
        Dim eleTipoCapitolo As String
        Dim eleCapitolo As String
        Dim eleTipoRequisito As String
        Dim eleRequisito As String
        Dim eleTipoComma As String
        Dim eleComma As String
        Dim eleTipoParagrafo As String
        Dim eleParagrafo As String
        Dim eleVisualizzazioneGestioneAvviata As Integer
        Dim eleVisualizzazioneGestioneTerminata As Integer
        Dim norTipoSezione As String
        Dim norSezione As String
        Dim norTipoCapitolo As String
        Dim norCapitolo As String
        Dim norTipoRequisito As String
        Dim norRequisito As String
    End Structure
    Friend Structure StrModuliValutativi
        Dim tipo As String
        Dim versione As Integer
        Dim sottoversione As Integer
        Dim schema As Integer
        Dim lingua As String
        Dim software As String
        Dim data As String
        Dim percorsomodulovalutativo As String
        Dim percorsomodulosalvataggiovuoto As String
        Dim note As String
    End Structure
    Friend Structure StrModuliSalvataggio
        Dim tipo As String
        Dim versione As Integer
        Dim schema As Integer
        Dim lingua As String
        Dim software As String
        Dim percorsomodulosalvataggio As String
        Dim percorsodirectorydsmodulosalvataggio As String
    End Structure
    Friend Structure StrParametriFileManager
        Dim pfmAzione As Integer
        Dim pfmPercorsoCompleto As String
        Dim pfmTipologia As String
        Dim pfmDescrizione As String
    End Structure
    ''' <summary>
    ''' Filled by CaricaPersonalizzazioni after ResetPersonalizzazioni has set its defaults; perTim
    ''' is the only numeric field and defaults to 4.
    ''' </summary>
    Friend Structure StrPersonalizzazioni
        Dim perCod As String
        Dim perDea As String
        Dim perTia As String
        Dim perImg As String
        Dim perTim As Integer
        Dim perPrefDocs As String
        Dim PerSta As String
    End Structure
    Friend Structure StrSequenzaElementiCompilativi
        Dim eleSezione As String
        Dim eleSezioneDes As String
        Dim eleCapitolo As String
        Dim eleCapitoloDes As String
        Dim eleRequisito As String
        Dim eleRequisitoDes As String
        Dim eleParagrafo As String
        Dim eleParagrafoDes As String
        Dim eleElementoCompilativo As String
        Dim eleElementoCompilativoDes As String
    End Structure
    ''' <summary>
    ''' A single shared status record; among its fields, istanzaFrmTooltip is what
    ''' ChiudiFormTooltipSeVisualizzata closes.
    ''' </summary>
    Friend Structure StrStato

        ' Salvataggio e Modulo Valutativo
        Dim fileavvioparametronuovo As String
        Dim filemodulovalutativo As String
        Dim filesalvataggio As String

        ' Modulo Valutativo
        Public ecCodice As String
        Public ftvId As Integer
        Public ftaId As Integer
        Public ftiId As Integer
        Public arvId As Integer
        Public ariId As Integer
        Public arcId As Integer

        Public elementoSelezionatoIndicediValutazione As String
        Public copertina As String
        Public intestazione As String

        ' Codici elementi
        Public norId As Integer
        Public dirId As Integer
        Public disId As Integer
        Public revId As Integer
        Public tdlId As Integer
        Public gzId As Integer
        Public moId As Integer
        Public mrId As Integer
        Public opId As Integer
        Public ptId As Integer
        Public fvId As Integer
        Public dalId As Integer

        ' Collegamenti files
        Public elementoSelezionatoCollegamentiFiles As String
        Public tipoSelezionatoCollegamentiFiles As String

        ' Apertura veloce documento recente
        Public drDocumentoRecente As String

        ' Gestione Tooltip
        Public istanzaFrmTooltip As FrmTooltip

        ' Maschera Archivio
        Public filtroArchivioTesto As String
        Public filtroArchivioAzione As String
        Public filtroArchivioDirettiveTesto As String
        Public filtroArchivioDisposizioniTesto As String
        Public filtroArchivioNormeTesto As String

        Public silpllabelIN As String
        Public silpldescrizioneSIL As String
        Public silpldescrizionePL As String
        Public personaEsposta As String
        Public legModelli As String
        Public legPitt As String

    End Structure
    Friend Structure StrStatoRisultato
        Dim Stato As Integer
        Dim Risultato As Integer
    End Structure
    ' Result codes of a requirement's analysis (reqArRisultato), as decoded in FrmStampa.StampaDocumento.vb
    ' and FrmIndiceValutazione.vb.
    Friend Enum IntRevisioneAnalisi
        ActRisultato_NonApplicabile = 1
        ActRisultato_Conforme = 2
        ActRisultato_NonConforme = 3
    End Enum
    ' Typology codes of ArCriticitaTipologia.actTipo (1-3).
    Friend Enum IntActTipoId
        Correttiva = 1
        Facoltativa = 2
        NonPrevista = 3
    End Enum

#End Region

#Region "Funzioni di gestione impostazioni utente"

#End Region

#Region " Immagini "

    ''' <summary>
    ''' Opens the image, clones it as a Bitmap and lets GetDimensions work out the size for the
    ''' given maximum width and height, writing it to dimensione. It returns False on any exception,
    ''' and then dimensione is left as the caller passed it.
    ''' </summary>
    Public Shared Function GetFitImageDimension(ByVal MaxWidth As Integer, ByVal MaxHeight As Integer, ByVal FileName As String, ByRef dimensione As Size) As Boolean
        Dim result As Boolean = False
        Try
            ' Immagine
            Using immagine As Image = Image.FromFile(FileName)
                ' The clone must be a Bitmap, so an image that clones to another Image type, such
                ' as a metafile, raises here and the function returns False. Both Using blocks
                ' dispose their images, so the file is not left locked.
                Using bmp As Bitmap = DirectCast(immagine.Clone, Bitmap)
                    dimensione = GetDimensions(MaxWidth, MaxHeight, bmp)
                End Using
            End Using
            ' This is reached only after GetDimensions has returned and dimensione has been
            ' assigned.
            result = True
        Catch ex As Exception
            result = False
        End Try
        Return result
    End Function
    ''' <summary>
    ''' The result depends only on whether Image.FromFile can decode the file. MaxWidth, MaxHeight
    ''' and dimensione do not affect it, and dimensione is never assigned.
    ''' </summary>
    Public Shared Function IsImageCompatible(ByVal MaxWidth As Integer, ByVal MaxHeight As Integer, ByVal FileName As String, ByRef dimensione As Size) As Boolean
        Dim result As Boolean = False
        Try
            ' Backslashes are turned into the platform directory separator before opening, so on
            ' Windows the path is unchanged. The image is disposed at once, because only the
            ' success of decoding matters.
            Image.FromFile(FileName.Replace("\"c, IO.Path.DirectorySeparatorChar)).Dispose()
            result = True
        Catch ex As Exception
            result = False
        End Try
        Return result
    End Function

#End Region

#Region " Tooltip "

    ''' <summary>
    ''' Closes the tooltip form held in AppStato if one is referenced. Any exception from Close, for
    ''' example on a form that is already disposed, is ignored.
    ''' </summary>
    Public Shared Sub ChiudiFormTooltipSeVisualizzata()
        Try
            If Not ClassMain.AppStato.istanzaFrmTooltip Is Nothing Then
                ClassMain.AppStato.istanzaFrmTooltip.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " Documenti Recenti "

    ''' <summary>
    ''' Adds a file to the recent list by first reloading the list from the registry and then
    ''' rewriting all ten registry values. For example, if drFile1=A and drFile2=B, the reload gives
    ''' [B, A], the append gives [B, A, C], and the rewrite stores drFile1=C, drFile2=A, drFile3=B.
    ''' </summary>
    Public Shared Sub AggiungiDocumentoRecente(ByVal nomefile As String)
        Dim sdr As StrDocumentiRecenti
        Try
            sdr = New ClassMain.StrDocumentiRecenti

            sdr.drPercorsoCompleto = nomefile
            sdr.drFile = ClassMain.ScorporaFilePercorso(nomefile, 0)
            sdr.drPercorso = ClassMain.ScorporaFilePercorso(nomefile, 2)

            ' The reload rebuilds ListaDocumentiRecenti from the registry, so an entry added only
            ' in memory since the last write is dropped here.
            LeggiDocumentiRecentiRegistro()
            ' The new entry is appended at the end even if its path is already in the list.
            ' ScriviDocumentiRecentiRegistro walks from the end and skips repeats, so a reopened
            ' file moves to drFile1 and its older copy is dropped.
            ListaDocumentiRecenti.Add(sdr)

            ScriviDocumentiRecentiRegistro()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Pads a one-character number with a leading zero so menu numbers line up: "7" becomes "07",
    ''' "12" stays "12", and an empty string becomes "0". A Nothing argument throws inside the Try,
    ''' and Nothing is returned.
    ''' </summary>
    Public Shared Function ComponiProgressivoMenuDr(ByVal progressivoMenuDr As String) As String
        Dim progressivo As String = ""
        Try
            If progressivoMenuDr.Length < 2 Then
                progressivo = "0" & progressivoMenuDr
            Else
                progressivo = progressivoMenuDr
            End If
        Catch ex As Exception
            progressivo = progressivoMenuDr
        End Try
        Return progressivo
    End Function
    ''' <summary>
    ''' Writes ListaDocumentiRecenti to the registry, newest first. The list keeps its most recent
    ''' entry last, so it is walked backwards, and the newest entry goes to drFile1.
    ''' </summary>
    Public Shared Sub ScriviDocumentiRecentiRegistro()
        Dim ht As Hashtable
        Dim numeromax As Integer
        Dim costantefile As String
        Dim ultimodocumento As Integer, numerodocumento As Integer, chiave As String
        Dim sdr As StrDocumentiRecenti
        Dim indicerecente As Integer

        Try
            numeromax = 10
            costantefile = "drFile"
            ultimodocumento = 0
            ht = New Hashtable()

            ' All ten values are blanked first, so a shorter list leaves no stale values from an
            ' earlier write under the higher numbers.
            EliminaDocumentiRecentiRegistro()
            For indicerecente = 0 To ListaDocumentiRecenti.Count - 1
                numerodocumento = ListaDocumentiRecenti.Count - 1 - indicerecente
                sdr = ListaDocumentiRecenti(numerodocumento)
                ' The Hashtable works as a set of paths already written. Its default string
                ' comparison is case-sensitive, so two paths that differ only in letter case are
                ' both kept.
                If ht(sdr.drPercorsoCompleto) Is Nothing Then
                    ultimodocumento += 1
                    ' The counter grows only for paths not written yet. After ten distinct paths,
                    ' the rest of the list is skipped and never reaches the registry.
                    If ultimodocumento <= numeromax Then
                        chiave = costantefile & ultimodocumento.ToString()
                        ClassMain.SetHKCUKey(chiave, sdr.drPercorsoCompleto)
                        ht.Add(sdr.drPercorsoCompleto, "")
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds ListaDocumentiRecenti from drFile10 down to drFile1, so the most recent document,
    ''' drFile1, ends up last. AggiungiDocumentoRecente and ScriviDocumentiRecentiRegistro both
    ''' depend on this order.
    ''' </summary>
    Public Shared Sub LeggiDocumentiRecentiRegistro()
        Dim numeromax As Integer
        Dim costantefile As String
        Dim numerodocumento As Integer, chiave As String
        Dim sdr As StrDocumentiRecenti
        Dim indicerecente As Integer
        Dim pathdocumento As String

        Try
            numeromax = 10
            costantefile = "drFile"
            numerodocumento = 0
            ' A new list replaces the old one on every call. If an exception stops the loop, the
            ' list holds only the entries read before it.
            ListaDocumentiRecenti = New ArrayList

            For indicerecente = 1 To numeromax
                numerodocumento = numeromax - indicerecente + 1
                chiave = costantefile & numerodocumento.ToString()

                sdr = New StrDocumentiRecenti

                pathdocumento = ClassMain.GetHKCUKey(chiave)
                ' Blank values, such as those written by EliminaDocumentiRecentiRegistro, are
                ' skipped. In Visual Basic a Nothing string also compares equal to "", so a
                ' Nothing value is skipped as well.
                If pathdocumento <> "" Then
                    sdr.drPercorsoCompleto = pathdocumento
                    sdr.drFile = ClassMain.ScorporaFilePercorso(pathdocumento, 0)
                    sdr.drPercorso = ClassMain.ScorporaFilePercorso(pathdocumento, 2)
                    ListaDocumentiRecenti.Add(sdr)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clears the recent list in the registry by writing an empty string to each of drFile1 to
    ''' drFile10, rather than deleting the values.
    ''' </summary>
    Public Shared Sub EliminaDocumentiRecentiRegistro()
        Dim numeromax As Integer
        Dim costantefile As String
        Dim numerodocumento As Integer, chiave As String

        Try
            numeromax = 10
            costantefile = "drFile"

            For numerodocumento = 1 To numeromax
                chiave = costantefile & numerodocumento.ToString()
                ClassMain.SetHKCUKey(chiave, "")
            Next
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " Gestione Variabili "

    ''' <summary>
    ''' Reloads the Variabili table from its data adapter. RecuperaTipologiaFileCodice and
    ''' RecuperaTipologiaFileDescrizione search only this in-memory table, so they see data from the
    ''' last fill. If the fill fails after Clear, the table stays empty and both fall back to their
    ''' defaults.
    ''' </summary>
    Public Shared Sub CaricaDatiTipologiaFile()
        Try
            dlSalvataggio.dsSalvataggio.Variabili.Clear()
            dlSalvataggio.daVariabili.Fill(dlSalvataggio.dsSalvataggio.Variabili)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reduces the TipologiaFile value to one of three codes. Letter case is ignored, so "g" gives
    ''' "G" and "c" gives "C", while a missing row, an empty value, any other text or an exception
    ''' gives "M".
    ''' </summary>
    Public Shared Function RecuperaTipologiaFileCodice() As String
        Dim tipo As String = "M"
        Dim drVariabile As XSalvataggio.VariabiliRow
        Dim localTipo As String

        Try
            localTipo = ""
            ' The row is found by its key "TipologiaFile". The same key is written by
            ' ImpostaTipologiaFile.
            drVariabile = dlSalvataggio.dsSalvataggio.Variabili.FindByvarVariabile("TipologiaFile")
            If Not drVariabile Is Nothing Then
                localTipo = drVariabile.varValore.ToString()
            End If

            Select Case UCase(localTipo)
                Case "G"
                    tipo = "G"
                Case "C"
                    tipo = "C"
                Case Else
                    tipo = "M"
            End Select

        Catch ex As Exception
            tipo = "M"
        End Try

        ' Ritorna il risultato
        Return tipo
    End Function
    ''' <summary>
    ''' Uses the same mapping as RecuperaTipologiaFileCodice but returns a label: "G" gives Gruppo,
    ''' "C" gives Ciclo di vita, and everything else, including errors, gives Macchina. A new code
    ''' has to be added to both functions to keep them in step.
    ''' </summary>
    Public Shared Function RecuperaTipologiaFileDescrizione() As String
        Dim tipo As String = "Macchina"
        Dim drVariabile As XSalvataggio.VariabiliRow
        Dim localTipo As String

        Try
            localTipo = ""
            drVariabile = dlSalvataggio.dsSalvataggio.Variabili.FindByvarVariabile("TipologiaFile")
            If Not drVariabile Is Nothing Then
                localTipo = drVariabile.varValore.ToString()
            End If

            Select Case UCase(localTipo)
                Case "G"
                    tipo = "Gruppo"
                Case "C"
                    tipo = "Ciclo di vita"
                Case Else
                    tipo = "Macchina"
            End Select

        Catch ex As Exception
            tipo = "Macchina"
        End Try

        ' Ritorna il risultato
        Return tipo
    End Function
    ''' <summary>
    ''' Stores the file typology in the TipologiaFile row, creating the row if it is missing, and
    ''' then saves the Variabili table through its data adapter. Any failure is shown to the user
    ''' with the full exception text instead of being thrown.
    ''' </summary>
    Public Shared Sub ImpostaTipologiaFile(ByVal codice As String)
        Dim drVariabile As XSalvataggio.VariabiliRow
        Dim drNew As XSalvataggio.VariabiliRow

        Try
            ' Normalizes the argument the same way the read functions do, so only "G", "C" or "M"
            ' is ever stored; for example "x" is stored as "M".
            Select Case UCase(codice)
                Case "G"
                    codice = "G"
                Case "C"
                    codice = "C"
                Case Else
                    codice = "M"
            End Select

            drVariabile = dlSalvataggio.dsSalvataggio.Variabili.FindByvarVariabile("TipologiaFile")
            If Not drVariabile Is Nothing Then
                ' The value is assigned only when it differs, so an unchanged value does not mark
                ' the row as modified.
                If codice <> drVariabile.varValore Then drVariabile.varValore = codice
            Else
                drNew = dlSalvataggio.dsSalvataggio.Variabili.NewVariabiliRow
                drNew.varVariabile = "TipologiaFile"
                drNew.varValore = codice
                dlSalvataggio.dsSalvataggio.Variabili.AddVariabiliRow(drNew)
            End If
            ' Update sends the pending insert or change to the data source. AcceptChanges then
            ' clears the row state, and it is skipped if Update throws, so the change stays
            ' pending.
            dlSalvataggio.daVariabili.Update(dlSalvataggio.dsSalvataggio.Variabili)
            dlSalvataggio.dsSalvataggio.Variabili.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same find-or-add, update and accept pattern as ImpostaTipologiaFile, applied to the
    ''' ecValore of the "DenImpianto" row in ElementiCompilativi.
    ''' </summary>
    Public Shared Sub ImpostaTipologiaFileDescrizioneElementiCompilativi(ByVal descrizione As String)
        Dim drNew As XSalvataggio.ElementiCompilativiRow
        Dim drElenco As XSalvataggio.ElementiCompilativiRow

        Try
            drElenco = dlSalvataggio.dsSalvataggio.ElementiCompilativi.FindByecCodice("DenImpianto")
            If Not drElenco Is Nothing Then
                If descrizione <> drElenco.ecValore Then drElenco.ecValore = descrizione
            Else
                drNew = dlSalvataggio.dsSalvataggio.ElementiCompilativi.NewElementiCompilativiRow
                drNew.ecCodice = "DenImpianto"
                drNew.ecValore = descrizione
                dlSalvataggio.dsSalvataggio.ElementiCompilativi.AddElementiCompilativiRow(drNew)
            End If
            dlSalvataggio.daElementiCompilativi.Update(dlSalvataggio.dsSalvataggio.ElementiCompilativi)
            dlSalvataggio.dsSalvataggio.ElementiCompilativi.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same pattern for the title of the "copertina" row in Copertine. An existing row has
    ''' only copTitolo changed, and its file, path and company fields are left as they are.
    ''' </summary>
    Public Shared Sub ImpostaTipologiaFileDescrizioneCopertina(ByVal descrizione As String)
        Dim drNew As XSalvataggio.CopertineRow
        Dim drCopertina As XSalvataggio.CopertineRow

        Try
            drCopertina = dlSalvataggio.dsSalvataggio.Copertine.FindBycopCodice("copertina")
            If Not drCopertina Is Nothing Then
                If descrizione <> drCopertina.copTitolo Then drCopertina.copTitolo = descrizione
            Else
                ' A new row gets empty strings for file, path and company, so those columns are
                ' set rather than left null.
                drNew = dlSalvataggio.dsSalvataggio.Copertine.NewCopertineRow
                drNew.copCodice = "copertina"
                drNew.copTitolo = descrizione
                drNew.copFile = ""
                drNew.copPercorso = ""
                drNew.copAzienda = ""
                dlSalvataggio.dsSalvataggio.Copertine.AddCopertineRow(drNew)
            End If
            dlSalvataggio.daCopertine.Update(dlSalvataggio.dsSalvataggio.Copertine)
            dlSalvataggio.dsSalvataggio.Copertine.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Sets the default values that CaricaPersonalizzazioni starts from. perTim is 4 and is
    ''' replaced only by a numeric TIM line.
    ''' </summary>
    Friend Shared Sub ResetPersonalizzazioni()
        AppPersonalizzazioni.perCod = ""
        AppPersonalizzazioni.perDea = ""
        AppPersonalizzazioni.perTia = ""
        AppPersonalizzazioni.perImg = ""
        AppPersonalizzazioni.perTim = 4
        AppPersonalizzazioni.perPrefDocs = ""
        AppPersonalizzazioni.PerSta = ""
    End Sub
    ''' <summary>
    ''' Reads the personalization file from the application folder, a missing file leaves the
    ''' defaults, and this method has no Try, so errors from reading the file or parsing the timeout
    ''' reach the caller. Non-empty perDea, perTia and PerSta get one leading space, while empty
    ''' ones stay empty. Because the reset runs first, a second call does not add a second space.
    ''' The timeout is parsed only if isNumeric accepts the TIM text.
    ''' </summary>
    Friend Shared Sub CaricaPersonalizzazioni()
        Dim percorsoCompleto As String
        Dim arrPreImpostazioni() As String
        Dim preImpostazione As String
        Dim timeoutSito As String
        Dim codice As String

        ' Reset dell'oggetto preferenze
        ResetPersonalizzazioni()
        ' The TIM value is kept as text until the end, so perTim keeps its default unless that
        ' text is numeric.
        timeoutSito = ""

        ' Controllo che il file delle personalizzazioni esista all'interno della directory dell'applicazione
        percorsoCompleto = AppDefault.pathApp & "\" & AppPreImpostazioni.filePersonalizzazioni
        If System.IO.File.Exists(percorsoCompleto) Then
            ' Carica le preimpostazioni dal file
            arrPreImpostazioni = FileToArraySpeed(percorsoCompleto)
            For Each preImpostazione In arrPreImpostazioni
                ' Only lines longer than four characters are read. The first three characters,
                ' uppercased, form the code, the character at index 3 is skipped as a separator,
                ' and the rest is the value, not trimmed. For example "tim=30" gives code TIM and
                ' value "30". Unknown codes are ignored, and a repeated code overwrites the
                ' earlier value.
                If preImpostazione.Length > 4 Then
                    codice = preImpostazione.Substring(0, 3).ToUpper
                    Select Case codice
                        Case "COD"
                            AppPersonalizzazioni.perCod = preImpostazione.Substring(4, preImpostazione.Length - 4)
                        Case "DEA"
                            AppPersonalizzazioni.perDea = preImpostazione.Substring(4, preImpostazione.Length - 4)
                        Case "TIA"
                            AppPersonalizzazioni.perTia = preImpostazione.Substring(4, preImpostazione.Length - 4)
                        Case "IMG"
                            AppPersonalizzazioni.perImg = preImpostazione.Substring(4, preImpostazione.Length - 4)
                        Case "TIM"
                            timeoutSito = preImpostazione.Substring(4, preImpostazione.Length - 4)
                        Case "PRI"
                            AppPersonalizzazioni.PerSta = preImpostazione.Substring(4, preImpostazione.Length - 4)
                    End Select
                End If
            Next
        End If

        ' Rettifica la desinenza
        If AppPersonalizzazioni.perDea <> "" Then AppPersonalizzazioni.perDea = " " & AppPersonalizzazioni.perDea
        If AppPersonalizzazioni.perTia <> "" Then AppPersonalizzazioni.perTia = " " & AppPersonalizzazioni.perTia
        If AppPersonalizzazioni.PerSta <> "" Then AppPersonalizzazioni.PerSta = " " & AppPersonalizzazioni.PerSta

        ' Controlla che il file immagine di personalizzazione esista nella posizione indicata
        If AppPersonalizzazioni.perImg <> "" Then
            ' perImg is treated as a path relative to the application folder, and it is cleared
            ' when no file exists there.
            If System.IO.File.Exists(AppDefault.pathApp & "\" & AppPersonalizzazioni.perImg) = False Then AppPersonalizzazioni.perImg = ""
        End If

        ' Verifico se il file della documentazione ha il codice nel nome
        If AppPersonalizzazioni.perCod <> "" Then
            ' The prefix is used only if a documentation file named with the code exists. For
            ' example, with perCod "ABC" and fileDocumentazione "X.pdf", perPrefDocs becomes
            ' "ABC_" only when pathDocumentazione\ABC_X.pdf exists, and otherwise it stays empty.
            If System.IO.File.Exists(AppDefault.pathDocumentazione & "\" & AppPersonalizzazioni.perCod & "_" & AppPreImpostazioni.fileDocumentazione) = True Then
                AppPersonalizzazioni.perPrefDocs = AppPersonalizzazioni.perCod & "_"
            End If
        End If

        ' Carica il timeout sito
        If isNumeric(timeoutSito) = True Then AppPersonalizzazioni.perTim = Integer.Parse(timeoutSito)
    End Sub

End Class
