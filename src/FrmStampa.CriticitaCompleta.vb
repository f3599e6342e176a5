' Produces the complete criticality-analysis document by calling a long, fixed sequence of XBAC_
' methods of this form, each returning an empty string on success or an error text.
' StampaAnalisiDiCriticitaCompleta writes the header, cover, zone image and revisions table. It
' then walks ClassMain.IndiceElementi once to emit sections, chapter summaries, requirements,
' paragraphs, the normative frame and the applicability synthesis. Next come the introductory
' pages, and a second walk of the index emits the per-comma analysis tables. Form-level
' current-element fields are updated during both walks, and after every step the method stops on
' an error text or when statoStampa reports cancellation.
Partial Public Class FrmStampa
    Inherits System.Windows.Forms.Form


#Region "Funzioni Richiamate dalla Stampa"

    ''' <summary>
    ''' Returns one of four things: an empty string when every step succeeded, the first non-empty
    ''' text returned by a step, a fixed Italian message when an exception escapes, or the current
    ''' risultato (possibly empty) when the cancellation flag is seen. Nothing already emitted
    ''' before an early return is rolled back by this method.
    ''' </summary>
    Private Function StampaAnalisiDiCriticitaCompleta() As String
        ' Result shared by every step. Empty means success so far, and every exit path returns
        ' this variable.
        Dim risultato As String = ""

        ' Set to True after the first "SEV" element has printed the normative frame (directives,
        ' implementing provisions, norms tables). Later "SEV" elements then print only their
        ' applicability synthesis.
        Dim primaSezioneQN As Boolean = False

        ' Any exception raised by the data adapters, the XBAC_ calls or the progress bar lands in
        ' the Catch at the end and is turned into a fixed message, so the caller receives only
        ' strings.
        Try

            '-----------------------
            ' Inizializzazione Barra di Progressione
            '-----------------------
            Me.ProgressBarStampa.Minimum = 0
            ' Maximum allows nine fixed steps plus one step per index element for each of the two
            ' passes over ClassMain.IndiceElementi; with 40 elements it is 9 + 40 + 40 = 89. The
            ' increments in this method add one per element in each pass plus seven single steps:
            ' header, zone, three in the revisions block, introductory pages and final heading.
            Me.ProgressBarStampa.Maximum = 9 + ClassMain.IndiceElementi.Count + ClassMain.IndiceElementi.Count

            '----------------------------
            ' >> Inizio a Stampare il Word
            '----------------------------

            '----------------------------
            ' XBAC Testa
            '----------------------------
            risultato = Me.XBAC_Testa()
            ' Pattern repeated after every step. A non-empty result is an error text and is
            ' returned at once. The cancellation flag is polled at the same point, so a cancel
            ' request stops output between steps, and in that case the returned text can be empty.
            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                Return risultato
            End If
            Me.ProgressBarStampa.Value = Me.ProgressBarStampa.Value + 1
            ' Processes pending window messages so the progress bar repaints and user actions run
            ' before the next cancellation check. Any handler triggered here runs while the print
            ' is still in progress.
            Application.DoEvents()


            '----------------------------
            ' 1 Frontespizio/Copertina
            '----------------------------
            Dim copertineDT As XSalvataggio.CopertineDataTable
            ' The cover step logs its name but does not advance the progress bar, unlike the
            ' header before it and the zone step after it.
            Me.ScriviLog("Copertina")
            copertineDT = New XSalvataggio.CopertineDataTable
            ' A fresh typed table is filled from the save-file adapter, and the cover data is
            ' looked up by the fixed key "copertina".
            ClassMain.dlSalvataggio.daCopertine.Fill(copertineDT)
            Dim copertinaDR As XSalvataggio.CopertineRow = copertineDT.FindBycopCodice("copertina")
            If Not copertinaDR Is Nothing Then
                ' ComponiLinkReale combines the stored file name and folder with the save-module
                ' directory. A non-empty result selects the image variant of the cover; an empty
                ' one selects the text-only variant.
                Dim pMatrice As String = ClassMain.ComponiLinkReale(copertinaDR.copFile, copertinaDR.copPercorso, ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
                If pMatrice <> "" Then
                    risultato = Me.XBAC_Copertina_Immagine(copertinaDR, pMatrice)
                Else
                    risultato = Me.XBAC_Copertina_NoImmagine(copertinaDR)
                End If
            Else
                ' With no "copertina" row the text-only variant is called with Nothing, so that
                ' method has to accept a missing row.
                risultato = Me.XBAC_Copertina_NoImmagine(copertinaDR)
            End If
            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                Return risultato
            End If

            '----------------------------
            ' 2 Ambito
            '----------------------------

            ' 2.3 Quadro d'Insieme
            ' 2.4 Illustrazione Schematica
            Me.ScriviLog("Immagine Zona")
            Dim copDT As XSalvataggio.CopertineDataTable
            copDT = New XSalvataggio.CopertineDataTable
            ' The copertine table is filled again and the same "copertina" row is read, this time
            ' for its immZoneFile column, which feeds the overview and schematic zone
            ' illustration.
            ClassMain.dlSalvataggio.daCopertine.Fill(copDT)
            Dim copDR As XSalvataggio.CopertineRow = copDT.FindBycopCodice("copertina")
            If Not copDR Is Nothing Then
                Dim pFileZona As String
                Dim pPercorsoZona As String
                Dim pMatrice As String
                ' ScorporaFilePercorso is called on immZoneFile with selector 0 for the value used
                ' as file name and selector 2 for the value used as folder. ComponiLinkReale then
                ' recombines them, and an empty result means the no-image zone variant is printed.
                pFileZona = ClassMain.ScorporaFilePercorso(copDR.immZoneFile, 0)
                pPercorsoZona = ClassMain.ScorporaFilePercorso(copDR.immZoneFile, 2)
                pMatrice = ClassMain.ComponiLinkReale(pFileZona, pPercorsoZona, ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
                If pMatrice <> "" Then
                    risultato = Me.XBAC_Zone_Immagine(copDR, pMatrice)
                Else
                    risultato = Me.XBAC_Zone_NoImmagine(copDR)
                End If
            Else
                ' As with the cover, a missing row reaches the no-image writer as Nothing.
                risultato = Me.XBAC_Zone_NoImmagine(copDR)
            End If
            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                Return risultato
            End If
            Me.ProgressBarStampa.Value = Me.ProgressBarStampa.Value + 1
            Application.DoEvents()

            '-------------------------------------------------------
            ' 3 - Tabella Revisioni
            '-----------------------------------------------------
            Dim confrontoEseguito As Boolean = False

            ' confrontoEseguito starts False, so this block runs exactly once per call and then
            ' marks itself done.
            If Not confrontoEseguito Then
                Me.ScriviLog("Revisioni")
                Dim revisioniDT As New XSalvataggio.RevisioniDataTable
                ' Revision rows are printed in the order the adapter's Fill returns them.
                ClassMain.dlSalvataggio.daRevisioni.Fill(revisioniDT)
                ' le Revisioni sono DESCENDENZA ... estraggo il count se c'è almeno una revisione
                Dim maxRevisione As Integer = revisioniDT.Rows.Count - 1
                ' The revisions table is opened, filled with rows and closed in that order, with a
                ' progress step after each stage, three in total.
                risultato = XBAC_RevisioniTesta()
                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                    Return risultato
                End If
                Me.ProgressBarStampa.Value = Me.ProgressBarStampa.Value + 1
                Application.DoEvents()
                ' Each saved revision is printed with a 1-based number. With three rows, r runs 0
                ' to 2 and the rows are numbered 1, 2 and 3.
                If revisioniDT.Rows.Count <> 0 Then
                    For r As Integer = 0 To maxRevisione
                        ' The row at position r is looked up again through its own revId key,
                        ' which yields the typed RevisioniRow that the row writer takes.
                        Dim revisioniDR As XSalvataggio.RevisioniRow = revisioniDT.FindByrevId(CInt(revisioniDT(r)("revId")))
                        risultato = XBAC_RevisioniRighe(revisioniDR, r + 1)
                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                            Return risultato
                        End If
                    Next
                Else
                    ' Inserisce tre righe in bianco
                    Dim r As Integer
                    ' When no revision is saved, the table still gets three blank rows numbered 1
                    ' to 3, and the writer receives Nothing as the row.
                    For r = 0 To 2
                        Dim revisioniDR As XSalvataggio.RevisioniRow = Nothing
                        revisioniDR = Nothing
                        risultato = XBAC_RevisioniRighe(revisioniDR, r + 1)
                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                            Return risultato
                        End If
                    Next
                End If
                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                    Return risultato
                End If
                Me.ProgressBarStampa.Value = Me.ProgressBarStampa.Value + 1
                Application.DoEvents()
                ' Closing part of the revisions table; it must follow the rows so the table is
                ' complete before the element index is processed.
                risultato = XBAC_RevisioniCoda()
                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                    Return risultato
                End If
                Me.ProgressBarStampa.Value = Me.ProgressBarStampa.Value + 1
                Application.DoEvents()

                confrontoEseguito = True
            End If

            ' First pass over the index. Each element advances the bar once and is dispatched on
            ' tipoElemento; any type without a matching Case produces no output.
            For indice As Integer = 0 To ClassMain.IndiceElementi.Count - 1
                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                    Return risultato
                End If
                Me.ProgressBarStampa.Value = Me.ProgressBarStampa.Value + 1
                ' The loop starts each pass by re-checking the result and cancellation flag, then
                ' moves the bar, so the bar advances even for elements that print nothing.
                Application.DoEvents()

                Dim eleCorrente As ClassMain.StrIndiceElementi = ClassMain.IndiceElementi(indice)

                ' Document order follows the order of ClassMain.IndiceElementi, because each
                ' element's part is emitted as soon as it is reached.
                Select Case eleCorrente.tipoElemento

                    Case "SEC"
                        ' eleSezioneCorrente is not declared in this method, so the current
                        ' section stays available to the rest of the form after this iteration.
                        eleSezioneCorrente = eleCorrente

                        '-------------------------------------------------------------
                        ' Sezione Compilativa
                        '-----------------------------------------------------
                        Me.ScriviLog(eleCorrente.stampaTipo & " " & eleCorrente.stampaNumero)
                        ' The heading is stampaTipo and stampaNumero joined by a single space,
                        ' followed by the title. For example, type "Sezione" and number "2" give
                        ' "Sezione 2".
                        risultato = XBAC_SezioneCompilativa(eleCorrente.stampaTipo & " " & eleCorrente.stampaNumero, eleCorrente.stampaTitolo)
                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                            Return risultato
                        End If
                        ' Continue For skips the rest of the loop body; nothing else is done for a
                        ' section element.
                        Continue For

                    Case "CAC"
                        ' Records the current chapter in a form-level field before its summary is
                        ' written.
                        eleCapitoloCorrente = eleCorrente
                        '-------------------------------------------------------------
                        ' Sommario Capitolo Compilativo
                        '-----------------------------------------------------
                        ' Testa Sommario
                        risultato = XBAC_SommarioCapitoloCompilativoTesta(eleCorrente.stampaTipo & " " & eleCorrente.stampaNumero, eleCorrente.stampaTitolo)
                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                            Return risultato
                        End If

                        ' Righe Sommario
                        Dim indiceSommario As Integer
                        ' Summary rows are the chapter's direct children: every index element, of
                        ' any type, whose codificaElementoPadre equals this chapter's
                        ' codificaElemento, taken in index order. The whole index is scanned once
                        ' per chapter, so the work grows with the square of the index size.
                        For indiceSommario = 0 To ClassMain.IndiceElementi.Count - 1
                            Dim eleRequisiti As ClassMain.StrIndiceElementi = ClassMain.IndiceElementi(indiceSommario)
                            If eleRequisiti.codificaElementoPadre = eleCorrente.codificaElemento Then
                                risultato = XBAC_SommarioCapitoloCompilativoRiga(eleRequisiti.stampaTipo & " " & eleRequisiti.stampaNumero, eleRequisiti.stampaTitolo)
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                            End If
                        Next indiceSommario

                        ' Coda Sommario
                        risultato = XBAC_SommarioCapitoloCompilativoCoda()
                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                            Return risultato
                        End If

                        Continue For

                    Case "REC"
                        ' Records the current requirement. The second pass overwrites the same
                        ' field when it meets "REV" elements.
                        eleRequisitoCorrente = eleCorrente
                        '-------------------------------------------------------------
                        ' Testa Requisito Compilativo
                        '-----------------------------------------------------
                        risultato = XBAC_RequisitoCompilativo(eleCorrente.stampaTipo & " " & eleCorrente.stampaNumero, eleCorrente.stampaTitolo)
                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                            Return risultato
                        End If

                        Continue For

                    Case "PAR"
                        ' Unlike the other headings, the paragraph heading is given only
                        ' stampaNumero, without stampaTipo, together with the title.
                        eleParagrafoCorrente = eleCorrente
                        '-------------------------------------------------------------
                        ' Testa Paragrafo Compilativo
                        '-----------------------------------------------------
                        risultato = XBAC_ParagrafoCompilativo(eleCorrente.stampaNumero, eleCorrente.stampaTitolo)
                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                            Return risultato
                        End If

                        '-----------------------------------------------------------------------------
                        ' 6 Elementi Compilativi
                        '-----------------------------------------------------------------------------
                        Dim sezioneCC As String = Me.decodificaParagrafoDaIndice("sezione", eleCorrente.codificaElemento, eleCorrente.codificaElementoPadre)
                        ' decodificaParagrafoDaIndice is called four times with the element's own
                        ' and parent codes, once each for the section, chapter, requirement and
                        ' paragraph numbers. The four values together select this paragraph's rows
                        ' in ElementiCompilativi.
                        Dim capitoloCC As String = Me.decodificaParagrafoDaIndice("capitolo", eleCorrente.codificaElemento, eleCorrente.codificaElementoPadre)
                        Dim requisitoCC As String = Me.decodificaParagrafoDaIndice("requisito", eleCorrente.codificaElemento, eleCorrente.codificaElementoPadre)
                        Dim paragrafoCC As String = Me.decodificaParagrafoDaIndice("paragrafo", eleCorrente.codificaElemento, eleCorrente.codificaElementoPadre)
                        ' The four numbers are quoted as text in a DataView row filter. For
                        ' example, 1, 2, 3 and 4 give "sezNumero = '1' and ccNumero = '2' and
                        ' rcNumero = '3' and parNumero = '4'".
                        Dim criterioFiltro As String = "sezNumero = '" & sezioneCC & "'" & _
                                                       " and ccNumero = '" & capitoloCC & "'" & _
                                                       " and rcNumero = '" & requisitoCC & "'" & _
                                                       " and parNumero = '" & paragrafoCC & "'"
                        ' Sorting on ecOrdine fixes the print order of the paragraph's elements,
                        ' independent of the table's physical order.
                        Dim criterioSort As String = "ecOrdine"
                        ' Reperisco la Source Primaria per reperire il Record da visualizzare (è il primo record della primaryTableSource delle proprietà Bound della radio Risposta)
                        Dim sPrimaryViewSource As New DataView(ClassMain.dlModulo.dsModulo.Tables("ElementiCompilativi"), criterioFiltro, criterioSort, DataViewRowState.CurrentRows)
                        ' The element definitions come from the module dataset, while the entered
                        ' values come from the save file. The saved table is refilled in full for
                        ' every paragraph and matched row by row.
                        Dim saveElementiCompilativiDT As New XSalvataggio.ElementiCompilativiDataTable
                        ClassMain.dlSalvataggio.daElementiCompilativi.Fill(saveElementiCompilativiDT)
                        For salvaItem As Integer = 0 To sPrimaryViewSource.Count - 1
                            ' The saved value is found through the definition's ecCodice. Nothing
                            ' means no value was saved for that element.
                            Dim saveElementiCompilativiDR As XSalvataggio.ElementiCompilativiRow = saveElementiCompilativiDT.FindByecCodice(sPrimaryViewSource(salvaItem)("ecCodice").ToString)
                            ' A saved element prints its label and ecValore as text. An element
                            ' without a saved row is printed with its label and an empty value.
                            If Not saveElementiCompilativiDR Is Nothing Then
                                ' Elemento di tipo Compilativo
                                risultato = Me.XBAC_ElementoCompilativo(sPrimaryViewSource(salvaItem)("ecEtichetta").ToString, saveElementiCompilativiDR.ecValore.ToString)
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                            Else
                                ' Elemento di tipo Commento
                                risultato = Me.XBAC_ElementoCompilativo(sPrimaryViewSource(salvaItem)("ecEtichetta").ToString, "")
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                            End If
                        Next ' sPrimaryViewSource.Count() - 1

                    Case "SEV"
                        ' A "SEV" element becomes the current section, just as "SEC" does in the
                        ' compilative part.
                        eleSezioneCorrente = eleCorrente
                        ' The normative frame is printed only before the first "SEV" element. Its
                        ' three tables (directives, implementing provisions, norms) each follow
                        ' the head, rows, tail pattern of the revisions table.
                        If Not primaSezioneQN Then
                            Me.ScriviLog("Quadro Normativo")
                            '---------------------
                            ' Intestazione Quadro Normativo
                            '--------------------
                            risultato = XBAC_QuadroNormativoTesta()
                            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                Return risultato
                            End If

                            '----------------------
                            ' Tabella Descrizione Normative
                            '----------------------
                            Dim direttiveDT As New XSalvataggio.DirettiveDataTable
                            ' Directive rows are printed in Fill order and numbered from 1. The
                            ' row is looked up again by its dirId key to obtain the typed
                            ' DirettiveRow.
                            ClassMain.dlSalvataggio.daDirettive.Fill(direttiveDT)
                            Dim maxRigheDir As Integer = direttiveDT.Rows.Count - 1
                            risultato = XBAC_DirettiveTesta()
                            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                Return risultato
                            End If
                            If direttiveDT.Rows.Count <> 0 Then
                                For righeDir As Integer = 0 To maxRigheDir
                                    Dim direttiveDR As XSalvataggio.DirettiveRow = direttiveDT.FindBydirId(CInt(direttiveDT(righeDir)("dirId")))
                                    risultato = XBAC_DirettiveRighe(direttiveDR, righeDir + 1)
                                    If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                        Return risultato
                                    End If
                                Next
                            Else
                                ' Inserisce tre righe in bianco
                                For righeDir As Integer = 0 To 2
                                    ' With no saved directives the table gets three blank rows
                                    ' numbered 1 to 3, and the writer receives Nothing.
                                    Dim direttiveDR As XSalvataggio.DirettiveRow = Nothing
                                    direttiveDR = Nothing
                                    risultato = XBAC_DirettiveRighe(direttiveDR, righeDir + 1)
                                    If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                        Return risultato
                                    End If
                                Next
                            End If
                            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                Return risultato
                            End If
                            ' Closes the directives table before the implementing-provisions table
                            ' is opened.
                            risultato = XBAC_DirettiveCoda()
                            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                Return risultato
                            End If

                            '------------------------
                            ' Disposizioni di Attuazione
                            '------------------------
                            Dim disposizioniDT As New XSalvataggio.DisposizioniDataTable
                            ' Implementing provisions follow the same pattern: rows in Fill order,
                            ' numbered from 1 and fetched by disId, or three blank rows when none
                            ' are saved.
                            ClassMain.dlSalvataggio.daDisposizioni.Fill(disposizioniDT)
                            Dim maxRigheDisp As Integer = disposizioniDT.Rows.Count - 1
                            risultato = XBAC_DisposizioniTesta()
                            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                Return risultato
                            End If
                            If disposizioniDT.Rows.Count <> 0 Then
                                For righeDisp As Integer = 0 To maxRigheDisp
                                    Dim disposizioniDR As XSalvataggio.DisposizioniRow = disposizioniDT.FindBydisId(CInt(disposizioniDT(righeDisp)("disId")))
                                    risultato = XBAC_DisposizioniRighe(disposizioniDR, righeDisp + 1)
                                    If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                        Return risultato
                                    End If
                                Next
                            Else
                                ' Inserisce tre righe in bianco
                                For righeDisp As Integer = 0 To 2
                                    ' Blank-row case: Nothing is passed as the row with numbers 1,
                                    ' 2 and 3.
                                    Dim disposizioniDR As XSalvataggio.DisposizioniRow = Nothing
                                    disposizioniDR = Nothing
                                    risultato = XBAC_DisposizioniRighe(disposizioniDR, righeDisp + 1)
                                    If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                        Return risultato
                                    End If
                                Next
                            End If
                            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                Return risultato
                            End If
                            risultato = XBAC_DisposizioniCoda()
                            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                Return risultato
                            End If

                            '------------------------
                            ' Norme e Standard Tecnici
                            '------------------------
                            Dim normeDT As New XSalvataggio.NormeDataTable
                            ' Norms and technical standards follow the same pattern, looked up by
                            ' norId, with three blank rows when the table is empty.
                            ClassMain.dlSalvataggio.daNorme.Fill(normeDT)
                            Dim maxRigheNorme As Integer = normeDT.Rows.Count - 1
                            risultato = XBAC_NormeTesta()
                            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                Return risultato
                            End If
                            If normeDT.Rows.Count <> 0 Then
                                For righeNorme As Integer = 0 To maxRigheNorme
                                    Dim normeDR As XSalvataggio.NormeRow = normeDT.FindBynorId(CInt(normeDT(righeNorme)("norId")))
                                    risultato = XBAC_NormeRighe(normeDR, righeNorme + 1)
                                    If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                        Return risultato
                                    End If
                                Next
                            Else
                                ' Inserisce tre righe in bianco
                                For righeNorme As Integer = 0 To 2
                                    Dim normeDR As XSalvataggio.NormeRow = Nothing
                                    normeDR = Nothing
                                    risultato = XBAC_NormeRighe(normeDR, righeNorme + 1)
                                    If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                        Return risultato
                                    End If
                                Next
                            End If
                            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                Return risultato
                            End If
                            risultato = XBAC_NormeCoda()
                            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                Return risultato
                            End If

                            ' The frame is closed only after all three tables, and primaSezioneQN
                            ' is then set so no later "SEV" element repeats it.
                            risultato = XBAC_QuadroNormativoCoda()
                            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                Return risultato
                            End If
                            primaSezioneQN = True
                        End If

                        '--------------------
                        ' Sezione Sintetica delle Applicabilità
                        '--------------------
                        Me.ScriviLog("Sintesi delle Applicabilità")
                        ' Testa Sezione
                        risultato = XBAC_SintesiApplicabilitaTesta()
                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                            Return risultato
                        End If
                        ' Righe Commi
                        For indiceRevisione As Integer = 0 To ClassMain.IndiceElementi.Count - 1
                            ' The scan covers every "REV" element in the whole index, not only
                            ' those under the current section. Each "SEV" element therefore lists
                            ' all requirements of the index.
                            Dim eleRevisione As ClassMain.StrIndiceElementi = ClassMain.IndiceElementi(indiceRevisione)
                            If eleRevisione.tipoElemento = "REV" Then
                                Dim stampaRisultato As String = ""
                                ' reqArRisultato is turned into printed text. Not applicable,
                                ' conforming and non-conforming each get their label, and any
                                ' other value prints an empty result cell.
                                Select Case eleRevisione.reqArRisultato
                                    Case IntRevisioneAnalisi.ActRisultato_NonApplicabile
                                        stampaRisultato = "Non Applicabile"
                                    Case IntRevisioneAnalisi.ActRisultato_Conforme
                                        stampaRisultato = "Conforme"
                                    Case IntRevisioneAnalisi.ActRisultato_NonConforme
                                        stampaRisultato = "Non Conforme"
                                    Case Else
                                        stampaRisultato = ""
                                End Select
                                Dim primoCommaTrovato As Boolean = False
                                ' Looks for the first "COM" element that is a child of this
                                ' requirement and whose tipoComma is "V", stopping at the first
                                ' match.
                                For indiceCommi As Integer = 0 To ClassMain.IndiceElementi.Count - 1
                                    Dim eleCommi As ClassMain.StrIndiceElementi = ClassMain.IndiceElementi(indiceCommi)

                                    If eleCommi.tipoElemento = "COM" And _
                                       eleCommi.codificaElementoPadre = eleRevisione.codificaElemento And _
                                       eleCommi.tipoComma = "V" Then
                                        primoCommaTrovato = True
                                        Exit For
                                    End If
                                Next indiceCommi

                                ' A requirement appears in the synthesis only if it has at least
                                ' one "V" comma. A requirement whose commas are all of another
                                ' type is left out entirely.
                                If primoCommaTrovato Then
                                    risultato = XBAC_SintesiApplicabilitaRiga(eleRevisione.stampaNumero, eleRevisione.stampaTitolo, stampaRisultato)
                                End If

                                ' When no row is printed, risultato still holds the empty value
                                ' from the synthesis head, so the check passes.
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                            End If
                        Next indiceRevisione

                        ' The synthesis tail is written even when no requirement qualified.
                        risultato = XBAC_SintesiApplicabilitaCoda()
                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                            Return risultato
                        End If

                        Continue For

                    ' "CAV" and "REV" elements print nothing in this pass. Requirements are listed
                    ' by the synthesis above and handled again in the second pass.
                    Case "CAV"
                        Continue For

                    Case "REV"
                        Continue For

                    ' "COM" elements produce nothing here; their analysis tables are written in
                    ' the second pass.
                    Case "COM"

                End Select  'eleCorrente.tipoElemento


            Next

            '----------------------------
            ' 9 Pagine Introduttive al Verbale Ispettivo (Tutti 3 i tipi di verbale sono introdotti da almeno 2 introduzioni. per Sopralluogo 5)
            '----------------------------

            Me.ScriviLog("Pagine Introduttive")

            ' Pagina 00 - COPIA ORIGINALE 1
            risultato = XBAC_PagineIntroduttiveUno()
            ' The five introductory pages are written in fixed order, each checked like every
            ' other step.
            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                Return risultato
            End If

            ' Pagina 00 - COPIA ORIGINALE 2
            risultato = XBAC_PagineIntroduttiveDue()
            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                Return risultato
            End If

            ' Pagina 01
            risultato = XBAC_PagineIntroduttiveTre()
            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                Return risultato
            End If

            ' Pagina 02
            risultato = XBAC_PagineIntroduttiveQuattro()
            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                Return risultato
            End If

            ' Pagina 03
            risultato = XBAC_PagineIntroduttiveCinque()
            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                Return risultato
            End If

            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                Return risultato
            End If
            ' One progress step covers all five introductory pages.
            Me.ProgressBarStampa.Value = Me.ProgressBarStampa.Value + 1
            Application.DoEvents()

            '-------------------------------------------
            ' Tabella Analisi di Criticità Completa
            '-------------------------------------------
            Dim indicePath As Integer
            ' Document title and company-name text shared by every summary table of the second
            ' pass. Each stays empty when its source row is missing.
            Dim criticitaCompletaStr As String = ""
            Dim intRagioneSocialeStr As String = ""

            ' Acquisizione informazioni da copertine
            Dim copertineDT4 As New XSalvataggio.CopertineDataTable
            ClassMain.dlSalvataggio.daCopertine.Fill(copertineDT4)
            Dim copertinaDR4 As XSalvataggio.CopertineRow = copertineDT4.FindBycopCodice("copertina")
            If Not copertinaDR4 Is Nothing Then
                ' The title comes from copTitolo of the "copertina" row, read once before the
                ' loop.
                criticitaCompletaStr = copertinaDR4.copTitolo
            End If

            ' Acquisizione informazioni da intestazioni
            Dim intestazioniDT2 As New XSalvataggio.IntestazioniDataTable
            ClassMain.dlSalvataggio.daIntestazioni.Fill(intestazioniDT2)
            Dim intestazioneDR2 As XSalvataggio.IntestazioniRow = intestazioniDT2.FindByintCodice("intestazione")
            If Not intestazioneDR2 Is Nothing Then
                ' intData of the "intestazione" row is used as the company-name text in each
                ' summary table.
                intRagioneSocialeStr = intestazioneDR2.intData
            End If

            ' Ciclo per ogni requisito compilativo dove vado ad inserire i contenuti
            For indice As Integer = 0 To ClassMain.IndiceElementi.Count - 1
                ' Second pass over the index. Each element again moves the bar once, and only
                ' "REV" and "COM" elements are handled.
                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                    Return risultato
                End If
                Me.ProgressBarStampa.Value = Me.ProgressBarStampa.Value + 1
                Application.DoEvents()

                Dim eleCorrente As ClassMain.StrIndiceElementi = ClassMain.IndiceElementi(indice)

                Select Case eleCorrente.tipoElemento

                    Case "REV"
                        ' Updates the current requirement. The "COM" branch builds its log text
                        ' and title from this field, so each "REV" must appear in the index before
                        ' its commas.
                        eleRequisitoCorrente = eleCorrente

                    Case "COM"
                        ' Seven flags, one per table written for a comma. All are switched on
                        ' together further down, so a comma gets either all seven table groups or
                        ' none.
                        Dim codiceCriticitaCompleta As Boolean = False
                        Dim analisiCriticita As Boolean = False
                        Dim commentiGestori As Boolean = False
                        Dim rischiResidui As Boolean = False
                        Dim suggerimentiModelli As Boolean = False
                        Dim suggerimentiMisureRighe As Boolean = False
                        Dim suggerimentiMisureInfo As Boolean = False
                        ' Makes the comma being processed the form-level current comma.
                        eleCommaCorrente = eleCorrente

                        Dim elaborazioneValida As Boolean = False
                        ' Only commas whose tipoComma is "V" are processed; commas of any other
                        ' type produce no output.
                        If eleCommaCorrente.tipoComma = "V" Then
                            elaborazioneValida = True
                        End If
                        If elaborazioneValida Then
                            Dim primoCodiceCriticitaCompleta As Boolean = False
                            Dim primoRischiResidui As Boolean = False
                            ' A new table is used for every comma, so rows loaded for a previous
                            ' comma cannot remain in the list.
                            Dim troviRigheToAs As New XSalvataggio.ArCriticitaDataTable

                            ' Valuto come condizione di ingresso nella sottoprocedura la sola presenza di dati nella tabella Analisi Criticità
                            ' e non nella tabella delle Itipologie

                            ClassMain.dlSalvataggio.daArCriticitaComCodice.SelectCommand.Parameters("comCodice").Value = eleCommaCorrente.codiceComma
                            ClassMain.dlSalvataggio.daArCriticitaComCodice.Fill(troviRigheToAs)

                            If troviRigheToAs.Count > 0 Then
                                primoCodiceCriticitaCompleta = True
                            End If

                            Dim troviTipologiaActs As New XSalvataggio.ArCriticitaTipologiaDataTable
                            ClassMain.dlSalvataggio.daArCriticitaTipologiaComCodice.SelectCommand.Parameters("comCodice").Value = eleCommaCorrente.codiceComma
                            ' Tipologia rows are loaded with the same comma code. Their only use
                            ' below is to pick the mark placed in the summary table.
                            ClassMain.dlSalvataggio.daArCriticitaTipologiaComCodice.Fill(troviTipologiaActs)

                            If troviTipologiaActs.Count > 0 Then
                                primoRischiResidui = True
                            End If

                            '------------------------------------------------------------------
                            ' Verifica se devo accedere alle Tabelle
                            '------------------------------------------------------------------
                            If primoCodiceCriticitaCompleta Then
                                ' Abilita tutte le tabelle
                                codiceCriticitaCompleta = True
                                ' Criticality rows switch on every table at once. A comma with
                                ' tipologia rows but no criticality rows prints nothing.
                                analisiCriticita = True
                                commentiGestori = True
                                rischiResidui = True
                                suggerimentiModelli = True
                                suggerimentiMisureRighe = True
                                suggerimentiMisureInfo = True
                            End If

                            '------------------------------------------------------------------
                            ' Tabella Codice Criticità Completo
                            '------------------------------------------------------------------
                            If codiceCriticitaCompleta Then
                                ' The log line joins requirement and comma type and number. For
                                ' example, requirement "R 1.2" and comma "C 3" give "R 1.2 - C 3".
                                Me.ScriviLog(eleRequisitoCorrente.stampaTipo & " " & eleRequisitoCorrente.stampaNumero & " - " & eleCommaCorrente.stampaTipo & " " & eleCommaCorrente.stampaNumero)
                                ' Calcolo del red x e x
                                Dim actAccCorrettiva As String = ""
                                Dim actAccFacoltativa As String = ""
                                Dim actAccNonPrev As String = ""
                                If primoRischiResidui Then
                                    ' The actTipo of the first tipologia row decides which of the
                                    ' three cells gets "x". A corrective type marks only
                                    ' actAccCorrettiva, and any other unlisted value leaves all
                                    ' three empty.
                                    Select Case troviTipologiaActs(0).actTipo
                                        Case IntActTipoId.Correttiva
                                            actAccCorrettiva = "x"
                                        Case IntActTipoId.Facoltativa
                                            actAccFacoltativa = "x"
                                        Case IntActTipoId.NonPrevista
                                            actAccNonPrev = "x"
                                    End Select
                                End If

                                ' The title is requirement type, number and title, then " - ",
                                ' then comma type and number. For example, "R 1.2 Accesso - C 3".
                                Dim nomeTitoloCriticitaCompleta As String = eleRequisitoCorrente.stampaTipo & " " & eleRequisitoCorrente.stampaNumero & " " & eleRequisitoCorrente.stampaTitolo & " - " & eleCommaCorrente.stampaTipo & " " & eleCommaCorrente.stampaNumero
                                ' The summary is written as four consecutive parts. Only the first
                                ' receives data: the title, the document title, the company-name
                                ' text and the three marks.
                                risultato = XBAC_TabellaRiepilogoUno(nomeTitoloCriticitaCompleta, criticitaCompletaStr, intRagioneSocialeStr, actAccCorrettiva, actAccFacoltativa, actAccNonPrev)
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If

                                risultato = XBAC_TabellaRiepilogoDue()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If

                                risultato = XBAC_TabellaRiepilogoTre()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If

                                risultato = XBAC_TabellaRiepilogoQuattro()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                            End If

                            '------------------------------------------------------------------
                            ' Tabella Analisi Criticità
                            '------------------------------------------------------------------
                            If analisiCriticita Then
                                ' Analysis table: head, one row per criticality row, then tail.
                                ' Rows are written in the order Fill returned them.
                                risultato = XBAC_TabellaAnalisiTesta()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                                ' Ora devo andare ad inserire nella tabella tutti gli ActCriticita legati a codCommaCriticità
                                ' Ora devo riaccedere al DB e scorrere le righe della tabella Act, dove CodiceRelazionaw corrisponde 
                                ' a CodCommaCriticita, ed impilare le righe una dopo l'altra, sulla base del parametro sortByColonna.
                                ' Nella tabella devo tenerci il ciclo di Act ed il codActCriticità

                                indicePath = 0
                                ' indicePath is reset before each table and grows only for
                                ' non-Nothing rows, so the rows in every table are numbered 1, 2,
                                ' 3 without gaps.
                                For i As Integer = 0 To troviRigheToAs.Count - 1
                                    Dim troviRigheAct As XSalvataggio.ArCriticitaRow = troviRigheToAs.Item(i)
                                    If Not troviRigheAct Is Nothing Then
                                        indicePath = indicePath + 1
                                        ' Primo ciclo TLR ...... worklist activity
                                        risultato = XBAC_TabellaAnalisiRighe(troviRigheAct, indicePath)
                                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                            Return risultato
                                        End If
                                    End If
                                Next

                                ' The analysis table is closed before the comments table is
                                ' opened, since the tables follow one another in the document.
                                risultato = XBAC_TabellaAnalisiCoda()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                            End If

                            '------------------------------------------------------------------
                            ' Tabella Commenti Gestori
                            '------------------------------------------------------------------
                            If commentiGestori Then
                                ' The managers' comments table reuses the same criticality rows
                                ' and the same 1-based numbering.
                                risultato = XBAC_TabellaCommentiTesta()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                                ' 1 - Righe
                                indicePath = 0
                                For i As Integer = 0 To troviRigheToAs.Count - 1
                                    Dim troviRigheAct As XSalvataggio.ArCriticitaRow = troviRigheToAs.Item(i)
                                    If Not troviRigheAct Is Nothing Then
                                        ' Primo ciclo TLR ...... worklist activity
                                        indicePath = indicePath + 1
                                        risultato = XBAC_TabellaCommentiRighe(troviRigheAct, indicePath)
                                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                            Return risultato
                                        End If
                                    End If
                                Next

                                risultato = XBAC_TabellaCommentiCoda()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                            End If

                            '------------------------------------------------------------------
                            ' Tabella Rischi Residui
                            '------------------------------------------------------------------
                            If rischiResidui Then
                                ' The residual-risks table is built from the same rows, with
                                ' numbering restarting at 1.
                                risultato = XBAC_TabellaRischiResiduiTesta()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                                ' 1 - Righe
                                indicePath = 0
                                For i As Integer = 0 To troviRigheToAs.Count - 1
                                    Dim troviRigheAct As XSalvataggio.ArCriticitaRow = troviRigheToAs.Item(i)
                                    If Not troviRigheAct Is Nothing Then
                                        ' Primo ciclo TLR ...... worklist activity
                                        indicePath = indicePath + 1
                                        risultato = XBAC_TabellaRischiResiduiRighe(troviRigheAct, indicePath)
                                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                            Return risultato
                                        End If
                                    End If
                                Next

                                risultato = XBAC_TabellaRischiResiduiCoda()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                            End If

                            '------------------------------------------------------------------
                            ' Tabella Suggerimenti Modelli
                            '------------------------------------------------------------------
                            If suggerimentiModelli Then
                                ' The suggested-models table is built from the same rows, with
                                ' numbering restarting at 1.
                                risultato = XBAC_TabellaModelliTesta()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                                ' 1 - Righe
                                indicePath = 0
                                For i As Integer = 0 To troviRigheToAs.Count - 1
                                    Dim troviRigheAct As XSalvataggio.ArCriticitaRow = troviRigheToAs.Item(i)
                                    If Not troviRigheAct Is Nothing Then
                                        ' Primo ciclo TLR ...... worklist activity
                                        indicePath = indicePath + 1
                                        risultato = XBAC_TabellaModelliRighe(troviRigheAct, indicePath)
                                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                            Return risultato
                                        End If
                                    End If
                                Next

                                risultato = XBAC_TabellaModelliCoda()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                            End If

                            '------------------------------------------------------------------
                            ' Tabella Suggerimenti Misure Specifiche
                            '------------------------------------------------------------------
                            If suggerimentiMisureRighe Then
                                ' The specific-measures table is built from the same rows, with
                                ' numbering restarting at 1.
                                risultato = XBAC_TabellaMisRiTesta()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                                ' 1 - Righe
                                indicePath = 0
                                For i As Integer = 0 To troviRigheToAs.Count - 1
                                    Dim troviRigheAct As XSalvataggio.ArCriticitaRow = troviRigheToAs.Item(i)
                                    If Not troviRigheAct Is Nothing Then
                                        ' Primo ciclo TLR ...... worklist activity
                                        indicePath = indicePath + 1
                                        risultato = XBAC_TabellaMisRiRighe(troviRigheAct, indicePath)
                                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                            Return risultato
                                        End If
                                    End If
                                Next

                                risultato = XBAC_TabellaMisRiCoda()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                            End If

                            '------------------------------------------------------------------
                            ' Tabella Suggerimenti Misure Informative
                            '------------------------------------------------------------------
                            If suggerimentiMisureInfo Then
                                ' The informative-measures table is the last of the seven for this
                                ' comma, built from the same rows and numbering.
                                risultato = XBAC_TabellaMisInfTesta()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                                ' 1 - Righe
                                indicePath = 0
                                For i As Integer = 0 To troviRigheToAs.Count - 1
                                    Dim troviRigheAct As XSalvataggio.ArCriticitaRow = troviRigheToAs.Item(i)
                                    If Not troviRigheAct Is Nothing Then
                                        ' Primo ciclo TLR ...... worklist activity
                                        indicePath = indicePath + 1
                                        risultato = XBAC_TabellaMisInfRighe(troviRigheAct, indicePath)
                                        If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                            Return risultato
                                        End If
                                    End If
                                Next

                                risultato = XBAC_TabellaMisInfCoda()
                                If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                                    Return risultato
                                End If
                            End If

                        End If

                End Select  'eleCorrente.tipoElemento
            Next

            '----------------------------
            ' Last Intestazioni
            '----------------------------
            Dim intestazioniDT3 As New XSalvataggio.IntestazioniDataTable
            ' The "intestazione" row is read again for its file and folder. A resolvable link
            ' selects the image variant of the closing heading, otherwise the text-only variant is
            ' used.
            ClassMain.dlSalvataggio.daIntestazioni.Fill(intestazioniDT3)
            Dim intestazioneDR3 As XSalvataggio.IntestazioniRow = intestazioniDT3.FindByintCodice("intestazione")
            If Not intestazioneDR3 Is Nothing Then
                Dim pMatrice As String = ClassMain.ComponiLinkReale(intestazioneDR3.intFile, intestazioneDR3.intPercorso, ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
                If pMatrice <> "" Then
                    ' Meglio non fare l'upgrade del codice della Matrice in righe successive alla prima
                    risultato = Me.XBAC_Intestazione_Immagine(intestazioneDR3, pMatrice)
                Else
                    risultato = Me.XBAC_Intestazione_NoImmagine(intestazioneDR3)
                End If
            Else
                ' With no "intestazione" row the text-only variant receives Nothing.
                risultato = Me.XBAC_Intestazione_NoImmagine(intestazioneDR3)
            End If
            If risultato <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                Return risultato
            End If
            ' Final progress step, after both passes and the closing heading.
            Me.ProgressBarStampa.Value = Me.ProgressBarStampa.Value + 1
            Application.DoEvents()

            '----------------------------
            ' XBAC Coda
            '----------------------------
            risultato = Me.XBAC_Coda()
            '----------------------------
            ' << Fine di Stampare il Word
            '----------------------------

        Catch ex As Exception
            ' The exception is replaced by a fixed message, so its type and details are not passed
            ' on to the caller.
            risultato = "Si è verificato un errore non previsto durante il processo di stampa"
        End Try
        ' The result of XBAC_Coda is not checked inside the Try; it becomes the return value
        ' directly unless an exception replaced it.
        Return risultato
    End Function

#End Region


End Class
