' Builds two printed reports for this form, a to-do list and a criticality analysis, plus a helper
' that picks one field out of comma-separated element codes. Each report function calls a fixed
' chain of XBTD_ or XBAC_ section writers in order (header, cover, tables, page heading, tail),
' filling fresh XSalvataggio tables from the dlSalvataggio adapters as it goes. Every writer
' returns a string that is empty on success and holds a message otherwise. After each call, a
' non-empty result or the statoStampa.staEsecuzioneStampaInCorsoAnnullata flag stops the chain,
' and that string is returned. ProgressBarStampa advances between steps with Application.DoEvents,
' and any exception becomes one generic error message.
Imports System.IO
Imports VB = Microsoft.VisualBasic

Partial Public Class FrmStampa
    Inherits System.Windows.Forms.Form

#Region " Variabili principali form "

#End Region

#Region " Funzioni generali per la stampa "

#End Region

#Region " Funzioni interne "

#Region " Funzione di gestione stato dei blocchi "
    ''' <summary>
    ''' Returns one field of the comma-separated codes. "sezione", "capitolo" and "requisito" read
    ''' positions 3, 5 and 1 of the parent code, and "paragrafo" reads position 1 of the element
    ''' code. Example: with parent "10,20,30,40,1,2,A", "capitolo" gives "2" and "sezione" gives
    ''' "40". Any other tipoRichiesto yields "".
    ''' </summary>
    Private Function decodificaParagrafoDaIndice(ByVal tipoRichiesto As String, ByVal codificaElemento As String, ByVal codificaElementoPadre As String) As String

        ' Default result, kept when no Case matches or when either code is empty.
        decodificaParagrafoDaIndice = ""
        Try
            ' Both codes must be non-empty even though each type reads only one of them. VB string
            ' comparison treats Nothing as equal to "", so a Nothing code also skips the block and
            ' the function returns "".
            If codificaElemento <> "" And codificaElementoPadre <> "" Then

                Dim infoParagrafoSplit() As String

                ' Split keeps empty fields, so "5,,7" gives three entries and position 1 is "".
                infoParagrafoSplit = codificaElemento.Split(",")

                Dim infoCriticitaOrigineSplit() As String

                infoCriticitaOrigineSplit = codificaElementoPadre.Split(",")
                '0=IdElemento, 1=IdRequisito, 2=IdCapitolo, 3=IdSezione, 4=NumeroElemento, 5=NumeroVoce, 6=CodiceVoce, 
                'In caso necessiti ampliare la codifica di ElementoPrincipaleParagrafo,ElementoPrincipaleCommento
                'anche la ParagrafoOrigine è da prevedere di conseguenza

                Select Case tipoRichiesto
                    Case "sezione"
                        decodificaParagrafoDaIndice = infoCriticitaOrigineSplit(3)
                    Case "capitolo"
                        decodificaParagrafoDaIndice = infoCriticitaOrigineSplit(5)
                    Case "requisito"
                        decodificaParagrafoDaIndice = infoCriticitaOrigineSplit(1)
                    Case "paragrafo"
                        ' This is the only case that reads the element code. Every other case
                        ' reads the parent code.
                        decodificaParagrafoDaIndice = infoParagrafoSplit(1)
                End Select

            End If
        Catch ex As Exception
            ' A code with too few fields makes the index throw. For example, parent "1,2,3" asked
            ' for "sezione" has no position 3, ends here and returns "".
            decodificaParagrafoDaIndice = ""
        End Try

    End Function
#End Region

#Region " Funzioni di stampa elenchi comuni "
    ''' <summary>
    ''' Writes the to-do list report. It returns "" when every section succeeds, otherwise the first
    ''' non-empty message from a section writer or from the Catch. Cancellation also returns early,
    ''' with the (normally empty) result of the last step. The same to-do rows feed two tables: a
    ''' summary and an element list.
    ''' </summary>
    Private Function StampaToDoList() As String

        StampaToDoList = ""

        Try

            ' Nine progress steps follow: header, cover, summary head, summary rows, summary tail,
            ' element head, element rows, element tail, page heading. That count matches this
            ' Maximum. Setting Value above Maximum throws, and the Catch would turn that into the
            ' generic message, so a new step needs Maximum raised too.
            ProgressBarStampa.Minimum = 0
            ProgressBarStampa.Maximum = 9

            'Determinazione tabella delle richieste TODO
            Dim dtToDo As XSalvataggio.ToDoDataTable = New XSalvataggio.ToDoDataTable
            ' Loaded once and reused by both tables, so the summary and the element list show the
            ' same rows in the same order.
            dlSalvataggio.daToDo.Fill(dtToDo)

            ' Index of the last row. It is -1 for an empty table, but the empty case takes the
            ' separate three-blank-rows branch.
            Dim intCountRowToDo As Integer = dtToDo.Rows.Count - 1

            'TESTA****************************************************************************************************************************

            StampaToDoList = XBTD_Testa()
            ' Like "" matches only the empty string, so comparing its result with False is true
            ' whenever the writer returned text. Every check in this file uses this test, combined
            ' with the cancel flag.
            If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaToDoList
            Else
                ProgressBarStampa.Value += 1
                ' Lets pending window messages run between steps so the progress bar repaints
                ' during the long print.
                Application.DoEvents()
            End If

            'COPERTINA**************************************************************************************************************************
            ScriviLog("Copertina")
            Dim dtCopertine As XSalvataggio.CopertineDataTable = New XSalvataggio.CopertineDataTable
            dlSalvataggio.daCopertine.Fill(dtCopertine)
            ' Looks up the cover row by its fixed key "copertina". The result is Nothing when no
            ' such row was saved.
            Dim drCopertina As XSalvataggio.CopertineRow = dtCopertine.FindBycopCodice("copertina")
            If Not drCopertina Is Nothing Then

                'Determinazione link immagine
                Dim percorsoImmagineCopertina As String = ClassMain.ComponiLinkReale(drCopertina.copFile, drCopertina.copPercorso, DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
                ' An empty link from ComponiLinkReale selects the no-image variant even when the
                ' cover row exists.
                If percorsoImmagineCopertina Like "" = False Then
                    StampaToDoList = XBTD_Copertina_Immagine(drCopertina, percorsoImmagineCopertina)
                Else
                    StampaToDoList = XBTD_Copertina_NoImmagine(drCopertina)
                End If

            Else
                ' drCopertina is Nothing on this path, so the no-image writer receives Nothing
                ' rather than a row.
                StampaToDoList = XBTD_Copertina_NoImmagine(drCopertina)
            End If
            If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaToDoList
            Else
                ProgressBarStampa.Value += 1
                Application.DoEvents()
            End If

            'TABELLA RIEPILOGATIVA**********************************************************************************************************************
            ScriviLog("ToDo List")

            'Tabella riepilogativa - titolo ed intestazione
            StampaToDoList = XBTD_TabellaRiepilogoTesta()
            If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaToDoList
            Else
                ProgressBarStampa.Value += 1
                Application.DoEvents()
            End If

            'Tabella elementi seleionati (se ci sono)
            If dtToDo.Rows.Count = 0 Then
                'per ottenre l'inserimento di tre righe vuote
                For ir As Integer = 0 To 2
                    ' With no to-do rows, three calls pass Nothing with numbers 1, 2 and 3, so the
                    ' table still prints three empty lines.
                    Dim drToDo As XSalvataggio.ToDoRow = Nothing
                    StampaToDoList = XBTD_TabellaRiepilogoRighe(drToDo, ir + 1)
                    If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                        Return StampaToDoList
                    End If
                Next
            Else
                For ir As Integer = 0 To intCountRowToDo Step 1
                    Dim drToDo As XSalvataggio.ToDoRow = dtToDo.FindBytdlId(dtToDo.Rows(ir)("tdlId"))

                    StampaToDoList = XBTD_TabellaRiepilogoRighe(drToDo, ir + 1)
                    If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                        Return StampaToDoList
                    End If
                Next
            End If
            ' The loop already returned on any failing row, so after it this check mostly re-tests
            ' the cancel flag before the bar advances.
            If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaToDoList
            Else
                ProgressBarStampa.Value += 1
                Application.DoEvents()
            End If

            'Tabella riepilogativa - coda
            StampaToDoList = XBTD_TabellaRiepilogoCoda()
            If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaToDoList
            Else
                ProgressBarStampa.Value += 1
                Application.DoEvents()
            End If
            '*****************************************************************************************************************************

            'VARIAZIONI*******************************************************************************************************************

            'Tabella variazioni - titolo ed intestazione
            StampaToDoList = XBTD_ElementiToDoTesta()
            If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaToDoList
            Else
                ProgressBarStampa.Value += 1
                Application.DoEvents()
            End If

            ' The element table mirrors the summary: three blank numbered rows when empty,
            ' otherwise one row per to-do entry in table order.
            If dtToDo.Rows.Count = 0 Then
                'per ottenre l'inserimento di tre righe vuote
                For ir As Integer = 0 To 2
                    Dim drToDo As XSalvataggio.ToDoRow = Nothing
                    StampaToDoList = XBTD_ElementiToDoRighe(drToDo, ir + 1)
                    If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                        Return StampaToDoList
                    End If
                Next
            Else
                'Tabella variazioni - righe
                For ir As Integer = 0 To intCountRowToDo Step 1
                    Dim drToDo As XSalvataggio.ToDoRow = dtToDo.FindBytdlId(dtToDo.Rows(ir)("tdlId"))

                    StampaToDoList = XBTD_ElementiToDoRighe(drToDo, ir + 1)
                    If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                        Return StampaToDoList
                    End If
                Next
            End If
            If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaToDoList
            Else
                ProgressBarStampa.Value += 1
                Application.DoEvents()
            End If

            'Tabella variazioni - coda
            StampaToDoList = XBTD_ElementiToDoCoda()
            If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaToDoList
            Else
                ProgressBarStampa.Value += 1
                Application.DoEvents()
            End If

            'INTESTAZIONE*******************************************************************************************************************************
            Dim dtIntestazione As XSalvataggio.IntestazioniDataTable = New XSalvataggio.IntestazioniDataTable
            dlSalvataggio.daIntestazioni.Fill(dtIntestazione)
            ' Page heading row, looked up by the fixed key "intestazione"; Nothing when absent.
            Dim drIntestazione As XSalvataggio.IntestazioniRow = dtIntestazione.FindByintCodice("intestazione")
            If Not drIntestazione Is Nothing Then

                'Determinazione link immagine
                Dim percorsoImmagineIntestazione As String
                percorsoImmagineIntestazione = ClassMain.ComponiLinkReale(drIntestazione.intFile, drIntestazione.intPercorso, DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
                If percorsoImmagineIntestazione Like "" = False Then
                    StampaToDoList = XBTD_Intestazione_Immagine(drIntestazione, percorsoImmagineIntestazione)
                Else
                    StampaToDoList = XBTD_Intestazione_NoImmagine(drIntestazione)
                End If

            Else
                ' drIntestazione is Nothing here, so the no-image heading writer receives Nothing.
                StampaToDoList = XBTD_Intestazione_NoImmagine(drIntestazione)
            End If
            If StampaToDoList Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaToDoList
            Else
                ProgressBarStampa.Value += 1
                Application.DoEvents()
            End If

            'CODA****************************************************************************************************************************
            StampaToDoList = XBTD_Coda()

        Catch ex As Exception
            ' Any exception (adapter fills, writers, progress bar) is reported only as this
            ' generic message. The exception details are not kept.
            StampaToDoList = "Si è verificato un errore non previsto durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Writes the criticality analysis report: header, cover, zone image, five intro pages, then
    ''' one block per "V" comma found in IndiceElementi, then page heading and tail. Its return
    ''' rules match StampaToDoList: "" on success, else the first message. Cancellation also returns
    ''' early, with the (normally empty) result of the last step.
    ''' </summary>
    Private Function StampaAnalisiDiCriticita() As String
        ' Row counter for the per-comma tables. It is reset to 0 before each table, so every table
        ' numbers its rows from 1.
        Dim indiceProgressivo As Integer
        StampaAnalisiDiCriticita = ""
        indiceProgressivo = 0
        Try
            'Determinazione massimo progress bar
            ProgressBarStampa.Minimum = 0
            ' Maximum is 9 fixed steps plus one per IndiceElementi entry. The element loop
            ' advances the bar once per entry.
            ProgressBarStampa.Maximum = (9 + IndiceElementi.Count)

            'TESTA****************************************************************************************************************************

            '	Pagina 1
            StampaAnalisiDiCriticita = XBAC_Testa()
            If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaAnalisiDiCriticita
            Else
                ProgressBarStampa.Value += 1
                Application.DoEvents()
            End If

            'COPERTINA**************************************************************************************************************************
            ScriviLog("Copertina")
            ' First load of the cover table; the same "copertina" row is loaded again for the zone
            ' image and for the project title.
            Dim dtCopertine As XSalvataggio.CopertineDataTable = New XSalvataggio.CopertineDataTable
            dlSalvataggio.daCopertine.Fill(dtCopertine)
            Dim drCopertina As XSalvataggio.CopertineRow = dtCopertine.FindBycopCodice("copertina")
            If Not drCopertina Is Nothing Then
                'Determinazione link immagine
                Dim percorsoImmagineCopertina As String
                percorsoImmagineCopertina = ClassMain.ComponiLinkReale(drCopertina.copFile, drCopertina.copPercorso, DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
                If percorsoImmagineCopertina Like "" = False Then
                    StampaAnalisiDiCriticita = XBAC_Copertina_Immagine(drCopertina, percorsoImmagineCopertina)
                Else
                    StampaAnalisiDiCriticita = XBAC_Copertina_NoImmagine(drCopertina)
                End If

            Else
                StampaAnalisiDiCriticita = XBAC_Copertina_NoImmagine(drCopertina)
            End If
            ' Unlike the other fixed steps, the cover step returns on failure but does not advance
            ' the bar.
            If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaAnalisiDiCriticita
            End If

            '	Pagina 2
            'Immagine divisione zone
            ScriviLog("Immagine Zona")
            ' Reloads the cover table. This step reads the immZoneFile column of the same
            ' "copertina" row, not copFile/copPercorso.
            Dim dtcopertinezone As XSalvataggio.CopertineDataTable = New XSalvataggio.CopertineDataTable
            dlSalvataggio.daCopertine.Fill(dtcopertinezone)
            Dim drcopertinazone As XSalvataggio.CopertineRow = dtcopertinezone.FindBycopCodice("copertina")
            If Not drcopertinazone Is Nothing Then

                'Determinazione link immagine
                Dim percorsoImmagineZone As String
                ' The stored zone value is split by ScorporaFilePercorso into the pieces at
                ' positions 0 and 2. These are passed as the file and path arguments of
                ' ComponiLinkReale.
                Dim file As String = ClassMain.ScorporaFilePercorso(drcopertinazone.immZoneFile, 0)
                Dim percorso As String = ClassMain.ScorporaFilePercorso(drcopertinazone.immZoneFile, 2)

                percorsoImmagineZone = ClassMain.ComponiLinkReale(file, percorso, DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
                If percorsoImmagineZone Like "" = False Then
                    StampaAnalisiDiCriticita = XBAC_Zone_Immagine(drcopertinazone, percorsoImmagineZone)
                Else
                    StampaAnalisiDiCriticita = XBAC_Zone_NoImmagine(drcopertinazone)
                End If
            Else
                ' drcopertinazone is Nothing here, so the no-image zone writer receives Nothing.
                StampaAnalisiDiCriticita = XBAC_Zone_NoImmagine(drcopertinazone)
            End If
            If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaAnalisiDiCriticita
            Else
                ProgressBarStampa.Value += 1
                Application.DoEvents()
            End If


            ScriviLog("Pagine Introduttive")
            ' Five intro pages are written in fixed order, each checked on its own. The bar
            ' advances once after all five.
            StampaAnalisiDiCriticita = XBAC_PagineIntroduttiveUno()
            If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaAnalisiDiCriticita
            End If
            StampaAnalisiDiCriticita = XBAC_PagineIntroduttiveDue()
            If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaAnalisiDiCriticita
            End If
            StampaAnalisiDiCriticita = XBAC_PagineIntroduttiveTre()
            If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaAnalisiDiCriticita
            End If

            StampaAnalisiDiCriticita = XBAC_PagineIntroduttiveQuattro()
            If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaAnalisiDiCriticita
            End If
            StampaAnalisiDiCriticita = XBAC_PagineIntroduttiveCinque()
            If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaAnalisiDiCriticita
            End If


            ' The fifth page result was just checked, so only a change of the cancel flag can make
            ' this test differ.
            If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaAnalisiDiCriticita
            Else
                ProgressBarStampa.Value += 1
                Application.DoEvents()
            End If

            ' Title and date default to "" and keep that value when their rows are missing. They
            ' are read once here and passed to every comma summary.
            Dim titoloProgetto As String = ""
            Dim dataProgetto As String = ""

            Dim dtCopertine2 As XSalvataggio.CopertineDataTable = New XSalvataggio.CopertineDataTable
            dlSalvataggio.daCopertine.Fill(dtCopertine2)
            Dim drCopertina2 As XSalvataggio.CopertineRow = dtCopertine2.FindBycopCodice("copertina")
            If Not drCopertina2 Is Nothing Then
                ' Taken from the "copertina" row, so the project title equals the cover title.
                titoloProgetto = drCopertina2.copTitolo
            End If

            Dim dtIntestazione As XSalvataggio.IntestazioniDataTable = New XSalvataggio.IntestazioniDataTable
            dlSalvataggio.daIntestazioni.Fill(dtIntestazione)
            Dim drIntestazione As XSalvataggio.IntestazioniRow = dtIntestazione.FindByintCodice("intestazione")
            If Not drIntestazione Is Nothing Then
                ' Taken from the "intestazione" row used later for the page heading.
                dataProgetto = drIntestazione.intData
            End If


            ' The check runs at the top of each pass, before the element is handled. The bar
            ' therefore counts an element before its tables are written, and a cancel is seen
            ' before the next element starts.
            For indiceCicloElem As Integer = 0 To (ClassMain.IndiceElementi.Count - 1)
                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                    Return StampaAnalisiDiCriticita
                Else
                    ProgressBarStampa.Value += 1
                    Application.DoEvents()
                End If

                ' Each entry is either a requisito ("REV") or a comma ("COM"). Other tipoElemento
                ' values are skipped but still advance the bar.
                Dim TabLocZ As StrIndiceElementi = ClassMain.IndiceElementi(indiceCicloElem)
                Select Case TabLocZ.tipoElemento

                    Case "REV"
                        ' Remembered so the commas that follow can name their requisito in the log
                        ' and in the summary heading. A COM entry before any REV uses whatever
                        ' eleRequisitoCorrente already held.
                        eleRequisitoCorrente = TabLocZ
                    Case "COM"
                        ' Seven flags that select the six per-comma sections (summary plus five
                        ' tables). They start False and are all switched on together below.
                        Dim tabstampare As Boolean = False
                        Dim drstampare As Boolean = False
                        Dim tabtoponomeprotocollo As Boolean = False
                        Dim drtoponomeprotocollo As Boolean = False
                        Dim csttabella As Boolean = False
                        Dim drscritto As Boolean = False
                        Dim tabtabellascritta As Boolean = False
                        eleCommaCorrente = TabLocZ
                        Dim StampoVoce As Boolean = False
                        'riguarda la parte della gestione per determinare se andare avanti o meno
                        If eleCommaCorrente.tipoComma = "V" Then
                            ' Only commas whose tipoComma is "V" produce output. Other commas only
                            ' update eleCommaCorrente.
                            StampoVoce = True
                        End If

                        'stampa su analisi di criticita solo voce
                        'STAMPARE SOLO VOCI
                        If StampoVoce = True Then
                            Dim daStampare As Boolean = False
                            Dim dadescriverel As Boolean = False
                            Dim ArCriticitaCom As XSalvataggio.ArCriticitaDataTable = New XSalvataggio.ArCriticitaDataTable
                            ' The comCodice parameter must be set before Fill, because the adapter
                            ' is shared and keeps the value of the previous comma otherwise.
                            dlSalvataggio.daArCriticitaComCodice.SelectCommand.Parameters("comCodice").Value = eleCommaCorrente.codiceComma
                            dlSalvataggio.daArCriticitaComCodice.Fill(ArCriticitaCom)
                            ' The criticita rows decide whether anything is printed for this
                            ' comma. The same rows feed all five tables below.
                            If ArCriticitaCom.Count > 0 Then
                                daStampare = True
                            End If
                            Dim ArCriticitaTipoCom As XSalvataggio.ArCriticitaTipologiaDataTable = New XSalvataggio.ArCriticitaTipologiaDataTable
                            ' The tipologia rows only choose which of the three boxes gets an "x".
                            ' They do not decide whether the comma is printed.
                            dlSalvataggio.daArCriticitaTipologiaComCodice.SelectCommand.Parameters("comCodice").Value = eleCommaCorrente.codiceComma
                            dlSalvataggio.daArCriticitaTipologiaComCodice.Fill(ArCriticitaTipoCom)
                            If ArCriticitaTipoCom.Count > 0 Then
                                dadescriverel = True
                            End If
                            ' Every section flag comes from daStampare alone. A comma therefore
                            ' prints all six sections or none, and a comma with tipologia rows but
                            ' no criticita rows prints nothing.
                            If daStampare = True Then
                                tabstampare = True
                                drstampare = True
                                tabtoponomeprotocollo = True
                                drtoponomeprotocollo = True
                                csttabella = True
                                drscritto = True
                                tabtabellascritta = True
                            End If

                            'stampa la testa elemento stampo riassuntiva
                            If tabstampare = True Then
                                ' Log line such as "Requisito 3 - Voce 2", built from the
                                ' stampaTipo and stampaNumero of the current requisito and comma.
                                ScriviLog(eleRequisitoCorrente.stampaTipo & " " & eleRequisitoCorrente.stampaNumero & " - " & eleCommaCorrente.stampaTipo & " " & eleCommaCorrente.stampaNumero)

                                Dim esitoArea As String = ""
                                Dim esitoComponente As String = ""
                                Dim esitoImpresa As String = ""
                                'progetto su area componente impresa barrare x quale
                                If dadescriverel = True Then
                                    ' Only the first tipologia row is used. actTipo 1 marks the
                                    ' area box, 2 the component box, 3 the company box; any other
                                    ' value, or no tipologia row, leaves all three "".
                                    If ArCriticitaTipoCom(0).actTipo = 1 Then
                                        esitoArea = "x"
                                    End If
                                    If ArCriticitaTipoCom(0).actTipo = 2 Then
                                        esitoComponente = "x"
                                    End If
                                    If ArCriticitaTipoCom(0).actTipo = 3 Then
                                        esitoImpresa = "x"
                                    End If
                                End If
                                ' Heading text adds the requisito title. For example, requisito
                                ' "Req"/"3"/"Uscite" and comma "Voce"/"2" give "Req 3 Uscite -
                                ' Voce 2".
                                Dim progrela As String = eleRequisitoCorrente.stampaTipo & " " & eleRequisitoCorrente.stampaNumero & " " & eleRequisitoCorrente.stampaTitolo & " - " & eleCommaCorrente.stampaTipo & " " & eleCommaCorrente.stampaNumero
                                StampaAnalisiDiCriticita = XBAC_TabellaRiepilogoUno(progrela, titoloProgetto, dataProgetto, esitoArea, esitoComponente, esitoImpresa)
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If


                                ' The remaining summary parts take no arguments and follow part
                                ' one in fixed order.
                                StampaAnalisiDiCriticita = XBAC_TabellaRiepilogoDue()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If


                                StampaAnalisiDiCriticita = XBAC_TabellaRiepilogoTre()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If


                                StampaAnalisiDiCriticita = XBAC_TabellaRiepilogoQuattro()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If

                            End If
                            '*****************************************************************************************************************************************************


                            If drstampare = True Then 'se ci sono dati di riempimento

                                ' First of five tables, each built the same way: head, one
                                ' numbered row per criticita row, then tail. Every table uses the
                                ' rows already filled into ArCriticitaCom.
                                StampaAnalisiDiCriticita = XBAC_TabellaAnalisiTesta()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If

                                ' Resetting here means this table numbers its rows 1..n,
                                ' independent of the previous table.
                                indiceProgressivo = 0
                                For ArCriticitaComCount As Integer = 0 To (ArCriticitaCom.Count - 1)
                                    Dim ArCritRow As XSalvataggio.ArCriticitaRow = ArCriticitaCom.Item(ArCriticitaComCount)
                                    ' A row that is Nothing is skipped without using a number, so
                                    ' numbering stays continuous.
                                    If ArCritRow Is Nothing = False Then
                                        indiceProgressivo += 1
                                        StampaAnalisiDiCriticita = XBAC_TabellaAnalisiRighe(ArCritRow, indiceProgressivo)

                                        If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                            Return StampaAnalisiDiCriticita
                                        End If
                                    End If
                                Next


                                StampaAnalisiDiCriticita = XBAC_TabellaAnalisiCoda()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If
                            End If
                            If tabtoponomeprotocollo = True Then 'se ci sono dati
                                'se ci sono richiami da commenti
                                StampaAnalisiDiCriticita = XBAC_TabellaCommentiTesta()
                                ' Comments table, same structure and row numbering as the analysis
                                ' table.
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If

                                indiceProgressivo = 0
                                For ArCriticitaComCount As Integer = 0 To (ArCriticitaCom.Count - 1)
                                    Dim ArCritRow As XSalvataggio.ArCriticitaRow = ArCriticitaCom.Item(ArCriticitaComCount)
                                    If ArCritRow Is Nothing = False Then
                                        indiceProgressivo += 1
                                        StampaAnalisiDiCriticita = XBAC_TabellaCommentiRighe(ArCritRow, indiceProgressivo)
                                        If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                            Return StampaAnalisiDiCriticita
                                        End If
                                    End If
                                Next


                                StampaAnalisiDiCriticita = XBAC_TabellaCommentiCoda()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If
                            End If

                            If drtoponomeprotocollo = True Then 'se ci sono dati

                                ' Residual-risk table, driven by drtoponomeprotocollo, which is
                                ' set together with the other flags.
                                StampaAnalisiDiCriticita = XBAC_TabellaRischiResiduiTesta()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If

                                indiceProgressivo = 0
                                For ArCriticitaComCount As Integer = 0 To (ArCriticitaCom.Count - 1)
                                    Dim ArCritRow As XSalvataggio.ArCriticitaRow = ArCriticitaCom.Item(ArCriticitaComCount)
                                    If ArCritRow Is Nothing = False Then
                                        indiceProgressivo += 1
                                        StampaAnalisiDiCriticita = XBAC_TabellaRischiResiduiRighe(ArCritRow, indiceProgressivo)
                                        If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                            Return StampaAnalisiDiCriticita
                                        End If
                                    End If
                                Next


                                StampaAnalisiDiCriticita = XBAC_TabellaRischiResiduiCoda()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If

                            End If

                            If csttabella = True Then

                                ' Models table, same head/rows/tail pattern over the same
                                ' criticita rows.
                                StampaAnalisiDiCriticita = XBAC_TabellaModelliTesta()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If

                                indiceProgressivo = 0
                                For ArCriticitaComCount As Integer = 0 To (ArCriticitaCom.Count - 1)
                                    Dim ArCritRow As XSalvataggio.ArCriticitaRow = ArCriticitaCom.Item(ArCriticitaComCount)
                                    If ArCritRow Is Nothing = False Then
                                        indiceProgressivo += 1
                                        StampaAnalisiDiCriticita = XBAC_TabellaModelliRighe(ArCritRow, indiceProgressivo)
                                        If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                            Return StampaAnalisiDiCriticita
                                        End If
                                    End If
                                Next


                                StampaAnalisiDiCriticita = XBAC_TabellaModelliCoda()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If

                            End If

                            If drscritto = True Then 'se ci sono dati
                                ' MisRi table, same pattern, with numbering restarted at 1.
                                StampaAnalisiDiCriticita = XBAC_TabellaMisRiTesta()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If

                                indiceProgressivo = 0
                                For ArCriticitaComCount As Integer = 0 To (ArCriticitaCom.Count - 1)
                                    Dim ArCritRow As XSalvataggio.ArCriticitaRow = ArCriticitaCom.Item(ArCriticitaComCount)
                                    If ArCritRow Is Nothing = False Then
                                        indiceProgressivo += 1
                                        StampaAnalisiDiCriticita = XBAC_TabellaMisRiRighe(ArCritRow, indiceProgressivo)
                                        If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                            Return StampaAnalisiDiCriticita
                                        End If
                                    End If
                                Next


                                StampaAnalisiDiCriticita = XBAC_TabellaMisRiCoda()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If

                            End If
                            If tabtabellascritta = True Then


                                ' MisInf table, the last per-comma table, same pattern as the
                                ' others.
                                StampaAnalisiDiCriticita = XBAC_TabellaMisInfTesta()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If

                                indiceProgressivo = 0
                                For ArCriticitaComCount As Integer = 0 To (ArCriticitaCom.Count - 1)
                                    Dim ArCritRow As XSalvataggio.ArCriticitaRow = ArCriticitaCom.Item(ArCriticitaComCount)
                                    If ArCritRow Is Nothing = False Then
                                        indiceProgressivo += 1
                                        StampaAnalisiDiCriticita = XBAC_TabellaMisInfRighe(ArCritRow, indiceProgressivo)
                                        If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                            Return StampaAnalisiDiCriticita
                                        End If
                                    End If
                                Next


                                StampaAnalisiDiCriticita = XBAC_TabellaMisInfCoda()
                                If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                                    Return StampaAnalisiDiCriticita
                                End If

                            End If
                        End If

                End Select
            Next

            'INTESTAZIONE********************************************************************************************************************
            '	Pagina 3
            Dim dtIntestazione2 As XSalvataggio.IntestazioniDataTable = New XSalvataggio.IntestazioniDataTable
            ' The page heading is written after all element blocks, again from the "intestazione"
            ' row.
            dlSalvataggio.daIntestazioni.Fill(dtIntestazione2)
            Dim drIntestazione2 As XSalvataggio.IntestazioniRow = dtIntestazione2.FindByintCodice("intestazione")
            If Not drIntestazione2 Is Nothing Then

                'Determinazione link immagine
                Dim percorsoImmagineIntestazione As String
                percorsoImmagineIntestazione = ClassMain.ComponiLinkReale(drIntestazione2.intFile, drIntestazione2.intPercorso, DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
                If percorsoImmagineIntestazione Like "" = False Then
                    StampaAnalisiDiCriticita = XBAC_Intestazione_Immagine(drIntestazione2, percorsoImmagineIntestazione)
                Else
                    StampaAnalisiDiCriticita = XBAC_Intestazione_NoImmagine(drIntestazione2)
                End If

            Else
                ' drIntestazione2 is Nothing here, so the no-image heading writer receives
                ' Nothing.
                StampaAnalisiDiCriticita = XBAC_Intestazione_NoImmagine(drIntestazione2)
            End If
            If StampaAnalisiDiCriticita Like "" = False Or statoStampa.staEsecuzioneStampaInCorsoAnnullata = True Then
                Return StampaAnalisiDiCriticita
            Else
                ProgressBarStampa.Value += 1
                Application.DoEvents()
            End If

            'CODA********************************************************************************************************************
            '	Pagina 4-5
            StampaAnalisiDiCriticita = XBAC_Coda()

        Catch ex As Exception
            ' Any exception in the chain, including adapter fills and progress bar updates, ends
            ' the report with this generic message.
            StampaAnalisiDiCriticita = "Si è verificato un errore non previsto durante il processo di stampa"
        End Try

    End Function

#End Region

#End Region

End Class
