' Builds the printed risk-analysis or technical-file document by calling the XBARFT_ writer
' methods in a fixed order: start, cover, revision table, a walk over the element index that
' dispatches on each element's type, page header, and end. Every writer returns an error text, and
' an empty string means the next step may run. The first non-empty text, or a raised cancellation
' flag in statoStampa, stops the whole run. The walk keeps the current section, chapter,
' requirement, paragraph and comma in form fields. Saved values are read through the dlSalvataggio
' adapters, and template data comes from the dlModulo dataset.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinDock
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinTree
Imports Microsoft.VisualBasic.FileIO
Imports DichiaratoreCaratteri
Imports RegSw

Partial Public Class FrmStampa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns "" when every writer succeeds, otherwise the first error text it gets. A
    ''' cancellation can also return "", so callers must check
    ''' statoStampa.staEsecuzioneStampaInCorsoAnnullata themselves to tell a cancelled run from a
    ''' finished one. The staTipo value "AR" or "FT" in statoStampa selects which result codes,
    ''' evaluation tables, attachments and images are printed.
    ''' </summary>
    Private Function StampaAnalisiDeiRischiFascicoloTecnico() As String
        ' Holds the result of the last writer call and is the value finally returned. It is tested
        ' after nearly every call, so a single error ends the function without reaching later
        ' parts of the document.
        Dim strStErrLoc As String = ""
        ' Makes sure the normative framework (directives, provisions, standards) is printed only
        ' once, just before the first evaluative section, however many "SEV" elements the index
        ' holds.
        Dim blnDirettivePassato As Boolean = False
        ' Starts False, so the revision block below runs exactly once per call.
        Dim blnRevisioneStampata As Boolean = False
        Dim eleElementoCorrente As StrIndiceElementi
        Dim copertinaRow As XSalvataggio.CopertineRow
        Dim intestazioneRow As XSalvataggio.IntestazioniRow
        Dim tbCopertine As XSalvataggio.CopertineDataTable
        Dim tbIntestazioni As XSalvataggio.IntestazioniDataTable
        Dim strPercorsoImmagineCopertinaReale As String
        Dim tbRevisioni As XSalvataggio.RevisioniDataTable
        ' Reused as the last valid row index (row count minus one) for the revision, directive,
        ' provision and standard tables in turn, so it is valid only just after its own Fill.
        Dim numRighe As Integer

        Try
            ProgressBarStampa.Minimum = 0
            ' The bar gets one step per index element plus a fixed allowance of 9 for the parts
            ' printed outside the main loop.
            ProgressBarStampa.Maximum = 9 + IndiceElementi.Count
            ' Opens the output, and it has to come before every other writer. If it fails, nothing
            ' else is attempted.
            strStErrLoc = XBARFT_Testa()
            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
            ProgressBarStampa.Value = ProgressBarStampa.Value + 1
            ' DoEvents handles pending window messages, so the progress bar repaints and the form
            ' stays responsive while this long, single-threaded routine runs.
            System.Windows.Forms.Application.DoEvents()


            '############ COPERTINA ######################################
            ScriviLog("Copertina")
            tbCopertine = New XSalvataggio.CopertineDataTable
            ' Loads the whole cover table, then looks up the single row whose key is the literal
            ' code "copertina".
            dlSalvataggio.daCopertine.Fill(tbCopertine)
            copertinaRow = tbCopertine.FindBycopCodice("copertina")
            If Not copertinaRow Is Nothing Then
                ' Resolves the stored file name and folder against the save directory into a real
                ' image path. An empty result means there is no usable image.
                strPercorsoImmagineCopertinaReale = ComponiLinkReale(copertinaRow.copFile, copertinaRow.copPercorso,
                                                                 DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
                If strPercorsoImmagineCopertinaReale <> "" Then
                    strStErrLoc = XBARFT_Copertina_Immagine(copertinaRow, strPercorsoImmagineCopertinaReale)
                Else
                    ' With no resolvable image, the cover is printed from the row's text data
                    ' alone.
                    strStErrLoc = XBARFT_Copertina_NoImmagine(copertinaRow)
                End If
            Else
                ' When no "copertina" row exists, the no-image writer is called with Nothing, so
                ' that writer is responsible for printing an empty cover.
                strStErrLoc = XBARFT_Copertina_NoImmagine(copertinaRow)
            End If
            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
            ProgressBarStampa.Value = ProgressBarStampa.Value + 1
            System.Windows.Forms.Application.DoEvents()
            '############ END COPERTINA ##################################

            If Not blnRevisioneStampata Then
                '############ REVISIONI ######################################
                ScriviLog("Revisioni")
                tbRevisioni = New XSalvataggio.RevisioniDataTable
                dlSalvataggio.daRevisioni.Fill(tbRevisioni)
                ' For a table with 3 rows this gives 2, so the loop below visits indexes 0, 1 and
                ' 2. For an empty table it gives -1, which is why the row count is tested
                ' separately.
                numRighe = tbRevisioni.Rows.Count - 1
                ' The revision table head is written before any rows, and the rows are written
                ' before XBARFT_RevisioniCoda closes the table. This order mirrors the
                ' head/rows/tail pattern used for every table in this method.
                strStErrLoc = XBARFT_RevisioniTesta()
                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                ProgressBarStampa.Value = ProgressBarStampa.Value + 1
                System.Windows.Forms.Application.DoEvents()
                If tbRevisioni.Rows.Count <> 0 Then
                    For tbRevisioniRowCount As Integer = 0 To numRighe
                        ' Looks up each row again by its own revId key, so every revision is
                        ' passed once, in table order, with a 1-based row number. For example, the
                        ' third row is printed as number 3.
                        strStErrLoc = XBARFT_RevisioniRighe(tbRevisioni.FindByrevId(tbRevisioni(tbRevisioniRowCount).Item("revId")), tbRevisioniRowCount + 1)
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                    Next
                Else
                    ' An empty revision table still produces three blank numbered rows (1, 2, 3),
                    ' giving the printed form space to fill in by hand. The writer receives
                    ' Nothing as the row in this case.
                    For tmprowcount As Integer = 0 To 2
                        strStErrLoc = XBARFT_RevisioniRighe(Nothing, tmprowcount + 1)
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                    Next
                End If
                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                ProgressBarStampa.Value = ProgressBarStampa.Value + 1
                System.Windows.Forms.Application.DoEvents()

                strStErrLoc = XBARFT_RevisioniCoda()
                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                ProgressBarStampa.Value = ProgressBarStampa.Value + 1
                System.Windows.Forms.Application.DoEvents()
                '############ END REVISIONI ##################################
                blnRevisioneStampata = True
            End If

            '################ LOOP PRINCIPALE ##########################
            For indicewiavigazioneprincipale As Integer = 0 To indiceelementi.Count - 1

                ' This check also covers an error left by the previous element. The progress step
                ' comes after it, so a failed or cancelled run stops before advancing the bar.
                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                ProgressBarStampa.Value = ProgressBarStampa.Value + 1
                System.Windows.Forms.Application.DoEvents()

                eleElementoCorrente = IndiceElementi(indicewiavigazioneprincipale)

                Select Case eleElementoCorrente.tipoElemento

                    ' Compilative section. It records the current section and prints its heading
                    ' as the type and number joined by a space, followed by the title.
                    Case "SEC"
                        'SEZIONE COMPILATIVA
                        eleSezioneCorrente = eleElementoCorrente
                        ScriviLog(eleElementoCorrente.stampaTipo & " " & eleElementoCorrente.stampaNumero)
                        strStErrLoc = XBARFT_SezioneCompilativa(eleElementoCorrente.stampaTipo & " " & _
                                                             eleElementoCorrente.stampaNumero, eleElementoCorrente.stampaTitolo)
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc

                    ' Compilative chapter. It prints a summary table made of a head, one row for
                    ' each direct child in the index, and a tail.
                    Case "CAC"
                        'CAPITOLO COMPILATIVO
                        eleCapitoloCorrente = eleElementoCorrente

                        strStErrLoc = XBARFT_SommarioCapitoloCompilativoTesta(eleElementoCorrente.stampaTipo & " " & _
                                                                            eleElementoCorrente.stampaNumero, eleElementoCorrente.stampaTitolo)
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc

                        'LOOP SOTTO
                        For indicewiavigazionesotto As Integer = 0 To indiceelementi.Count - 1
                            Dim eleElementoSotto As StrIndiceElementi
                            eleElementoSotto = IndiceElementi(indicewiavigazionesotto)
                            ' Only direct children match, because grandchildren carry a different
                            ' parent code. Children are listed in index order.
                            If eleElementoSotto.codificaElementoPadre = eleElementoCorrente.codificaElemento Then
                                strStErrLoc = XBARFT_SommarioCapitoloCompilativoRiga(eleElementoSotto.stampaTipo & " " & _
                                                                            eleElementoSotto.stampaNumero, eleElementoSotto.stampaTitolo)
                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            End If
                        Next

                        strStErrLoc = XBARFT_SommarioCapitoloCompilativoCoda()
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc

                    ' Compilative requirement. Only its heading is printed, because its paragraphs
                    ' follow as separate "PAR" elements later in the walk.
                    Case "REC"
                        'REQUISITO COMPILATIVO
                        eleRequisitoCorrente = eleElementoCorrente
                        strStErrLoc = XBARFT_RequisitoCompilativo(eleElementoCorrente.stampaTipo & " " & _
                                                            eleElementoCorrente.stampaNumero, eleElementoCorrente.stampaTitolo)
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc

                    ' Compilative paragraph. It prints the paragraph heading using its number
                    ' only, without the type prefix used for the other headings. It then prints
                    ' every compilative element defined for that paragraph, each with its saved
                    ' value.
                    Case "PAR"
                        'PARAGRAFO COMPILATIVO
                        eleParagrafoCorrente = eleElementoCorrente
                        strStErrLoc = XBARFT_ParagrafoCompilativo(eleElementoCorrente.stampaNumero, _
                                                            eleElementoCorrente.stampaTitolo)
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                        'END PARAGRAFO COMPILATIVO

                        'INIZIO ELEMENTI COMPILATIVI
                        Dim eleNumeroSezioneElemento As String
                        Dim eleNumeroCapitoloElemento As String
                        Dim eleNumeroRequisitoElemento As String
                        Dim eleNumeroParagrafoElemento As String

                        ' Derives the section, chapter, requirement and paragraph numbers from the
                        ' element's own code and its parent's code. Together the four identify the
                        ' paragraph's template elements.
                        eleNumeroSezioneElemento = decodificaParagrafoDaIndice("sezione", eleElementoCorrente.codificaElemento, eleElementoCorrente.codificaElementoPadre)
                        eleNumeroCapitoloElemento = decodificaParagrafoDaIndice("capitolo", eleElementoCorrente.codificaElemento, eleElementoCorrente.codificaElementoPadre)
                        eleNumeroRequisitoElemento = decodificaParagrafoDaIndice("requisito", eleElementoCorrente.codificaElemento, eleElementoCorrente.codificaElementoPadre)
                        eleNumeroParagrafoElemento = decodificaParagrafoDaIndice("paragrafo", eleElementoCorrente.codificaElemento, eleElementoCorrente.codificaElementoPadre)

                        Dim strSelectCriteria As String
                        ' Quoted equality filter on the four numbering columns. A template element
                        ' is printed only when all four numbers match the current paragraph.
                        strSelectCriteria = "sezNumero = '" & eleNumeroSezioneElemento & "' and ccNumero = '" & eleNumeroCapitoloElemento & "' and rcNumero = '" & eleNumeroRequisitoElemento & "' and parNumero = '" & eleNumeroParagrafoElemento & "'"

                        ' The view reads the template table from dlModulo, keeps only current (not
                        ' deleted) rows, and sorts them by ecOrdine. That sort order is the print
                        ' order of the labels.
                        Dim view As New DataView(dlModulo.dsModulo.Tables("ElementiCompilativi"), strSelectCriteria, "ecOrdine", DataViewRowState.CurrentRows)

                        Dim tbElementiCompilativi As XSalvataggio.ElementiCompilativiDataTable
                        Dim elementicompilativirow As XSalvataggio.ElementiCompilativiRow
                        tbElementiCompilativi = New XSalvataggio.ElementiCompilativiDataTable
                        ' The full table of saved compilative values is reloaded for each
                        ' paragraph, so values saved by the form are reflected without any cached
                        ' copy.
                        dlSalvataggio.daElementiCompilativi.Fill(tbElementiCompilativi)

                        For tmpElementiCompilativicount As Integer = 0 To view.Count - 1
                            ' Joins the template row to its saved value through the shared
                            ' ecCodice key. The label always comes from the template and the value
                            ' from the save data.
                            elementicompilativirow = tbElementiCompilativi.FindByecCodice(view.Item(tmpElementiCompilativicount).Item("ecCodice").ToString)
                            If Not elementicompilativirow Is Nothing Then
                                strStErrLoc = XBARFT_ElementoCompilativo(view.Item(tmpElementiCompilativicount).Item("ecEtichetta").ToString, elementicompilativirow.ecValore.ToString)
                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            Else
                                ' A template element with no saved value is still printed, with
                                ' its label and an empty value, so the layout stays complete.
                                strStErrLoc = XBARFT_ElementoCompilativo(view.Item(tmpElementiCompilativicount).Item("ecEtichetta").ToString, "")
                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            End If

                        Next
                        'FINE ELEMENTI COMPILATIVI

                    Case "SEV"
                        'SEZIONE VALUTATIVA

                        eleSezioneCorrente = eleElementoCorrente

                        If Not blnDirettivePassato Then
                            ScriviLog("Quadro Normativo")
                            ' Framework head. The directives, provisions and standards tables
                            ' follow, each with its own head, rows and tail, and
                            ' XBARFT_QuadroNormativoCoda then closes the framework.
                            strStErrLoc = XBARFT_QuadroNormativoTesta()
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            'direttive
                            Dim tbDirettive As XSalvataggio.DirettiveDataTable
                            tbDirettive = New XSalvataggio.DirettiveDataTable
                            dlSalvataggio.daDirettive.Fill(tbDirettive)
                            numRighe = tbDirettive.Rows.Count - 1
                            strStErrLoc = XBARFT_DirettiveTesta()
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            If tbDirettive.Rows.Count <> 0 Then
                                For tbDirettiveRowCount As Integer = 0 To numRighe
                                    ' Same pattern as the revisions: each directive row is passed
                                    ' once, in table order, with a 1-based number.
                                    strStErrLoc = XBARFT_DirettiveRighe(tbDirettive.FindBydirId(tbDirettive(tbDirettiveRowCount).Item("dirId")), tbDirettiveRowCount + 1)
                                    If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                Next

                            Else
                                ' An empty directive table prints three blank numbered rows.
                                For tmprowcount As Integer = 0 To 2
                                    strStErrLoc = XBARFT_DirettiveRighe(Nothing, tmprowcount + 1)
                                    If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                Next
                            End If
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            strStErrLoc = XBARFT_DirettiveCoda()
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            'end direttive
                            'disposizioni
                            Dim tbDisposizioni As XSalvataggio.DisposizioniDataTable
                            tbDisposizioni = New XSalvataggio.DisposizioniDataTable
                            dlSalvataggio.daDisposizioni.Fill(tbDisposizioni)
                            numRighe = tbDisposizioni.Rows.Count - 1
                            strStErrLoc = XBARFT_DisposizioniTesta()
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            If tbDisposizioni.Rows.Count <> 0 Then
                                For tbDisposizioniRowCount As Integer = 0 To numRighe
                                    ' Each provision row is printed in table order with a 1-based
                                    ' number. An empty table prints three blank rows below.
                                    strStErrLoc = XBARFT_DisposizioniRighe(tbDisposizioni.FindBydisId(tbDisposizioni(tbDisposizioniRowCount).Item("disId")), tbDisposizioniRowCount + 1)
                                    If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                Next
                            Else
                                For tmprowcount As Integer = 0 To 2
                                    strStErrLoc = XBARFT_DisposizioniRighe(Nothing, tmprowcount + 1)
                                    If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                Next
                            End If
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            strStErrLoc = XBARFT_DisposizioniCoda()
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            'end disposizioni
                            'norme
                            Dim tbNorme As XSalvataggio.NormeDataTable
                            tbNorme = New XSalvataggio.NormeDataTable
                            dlSalvataggio.daNorme.Fill(tbNorme)
                            numRighe = tbNorme.Rows.Count - 1
                            strStErrLoc = XBARFT_NormeTesta()
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            If tbNorme.Rows.Count <> 0 Then
                                For tbNormeRowCount As Integer = 0 To numRighe
                                    ' Each standard row is printed in table order with a 1-based
                                    ' number. An empty table prints three blank rows below.
                                    strStErrLoc = XBARFT_NormeRighe(tbNorme.FindBynorId(tbNorme(tbNormeRowCount).Item("norId")), tbNormeRowCount + 1)
                                    If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                Next
                            Else
                                For tmprowcount As Integer = 0 To 2
                                    strStErrLoc = XBARFT_NormeRighe(Nothing, tmprowcount + 1)
                                    If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                Next
                            End If
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            strStErrLoc = XBARFT_NormeCoda()
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            'end norme

                            strStErrLoc = XBARFT_QuadroNormativoCoda()
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc

                            ' Set only after the whole framework has been written without error,
                            ' so a later "SEV" element skips it.
                            blnDirettivePassato = True
                        End If

                        'SEZIONE
                        ScriviLog(eleElementoCorrente.stampaTipo & " " & eleElementoCorrente.stampaNumero)

                        strStErrLoc = XBARFT_SezioneValutativa(eleElementoCorrente.stampaTipo & " " & eleElementoCorrente.stampaNumero, eleElementoCorrente.stampaTitolo)
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc

                        ScriviLog("Sintesi delle Applicabilità")
                        strStErrLoc = XBARFT_SintesiApplicabilitaTesta()
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                        'SINTESI DELLE APPLICABILITA
                        For indicewiavigazionesotto As Integer = 0 To indiceelementi.Count - 1
                            Dim eleElementoSotto As StrIndiceElementi
                            eleElementoSotto = IndiceElementi(indicewiavigazionesotto)
                            If eleElementoSotto.tipoElemento = "REV" Then
                                Dim strSintesiApplicabilita As String = ""
                                Select Case statoStampa.staTipo
                                    Case "AR"
                                        ' In AR mode the requirement result is matched against the
                                        ' IntRevisioneAnalisi constants. Any unmatched value
                                        ' prints an empty result.
                                        Select Case eleElementoSotto.reqArRisultato
                                            Case IntRevisioneAnalisi.ActRisultato_NonApplicabile
                                                strSintesiApplicabilita = "Non Applicabile"
                                            Case IntRevisioneAnalisi.ActRisultato_Conforme
                                                strSintesiApplicabilita = "Conforme"
                                            Case IntRevisioneAnalisi.ActRisultato_NonConforme
                                                strSintesiApplicabilita = "Non Conforme"
                                            Case Else
                                                strSintesiApplicabilita = ""
                                        End Select
                                    Case "FT"
                                        ' In FT mode the requirement result is a numeric code: 1
                                        ' Non Applicabile, 2 Conforme, 3 Non Conforme, 4
                                        ' Applicabile. For example, a code of 0 falls to Case Else
                                        ' and prints an empty result. Any staTipo other than AR or
                                        ' FT also leaves the text empty.
                                        Select Case eleElementoSotto.reqFtRisultato
                                            Case 1
                                                strSintesiApplicabilita = "Non Applicabile"
                                            Case 2
                                                strSintesiApplicabilita = "Conforme"
                                            Case 3
                                                strSintesiApplicabilita = "Non Conforme"
                                            Case 4
                                                strSintesiApplicabilita = "Applicabile"
                                            Case Else
                                                strSintesiApplicabilita = ""
                                        End Select
                                End Select
                                Dim strEsitoContinue As Boolean
                                strEsitoContinue = False
                                For loopchildrequisito As Integer = 0 To indiceelementi.Count - 1
                                    Dim eleChildRequisito As StrIndiceElementi
                                    eleChildRequisito = IndiceElementi(loopchildrequisito)
                                    ' A requirement is listed in the summary only if it has at
                                    ' least one child comma whose tipoComma is "V". A requirement
                                    ' whose commas are all of another kind is left out.
                                    If eleChildRequisito.tipoElemento = "COM" _
                                    And eleChildRequisito.codificaElementoPadre = eleElementoSotto.codificaElemento _
                                    And eleChildRequisito.tipoComma = "V" Then
                                        strEsitoContinue = True
                                        Exit For
                                    End If
                                Next

                                If strEsitoContinue = True Then
                                    ' The row shows the requirement number, title and
                                    ' applicability text. When no row is printed, strStErrLoc
                                    ' keeps its earlier empty value, so the check below passes.
                                    strStErrLoc = XBARFT_SintesiApplicabilitaRiga(eleElementoSotto.stampaNumero, eleElementoSotto.stampaTitolo, strSintesiApplicabilita)
                                End If
                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            End If
                        Next
                        strStErrLoc = XBARFT_SintesiApplicabilitaCoda()
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                        'FINE SINTESI DELLE APPLICABILITA

                        'COPERTINA SEZIONE VALUTATIVA
                        strStErrLoc = XBARFT_SommarioSezioneValutativaTesta(eleElementoCorrente.stampaTipo & " " & _
                                                            eleElementoCorrente.stampaNumero, eleElementoCorrente.stampaTitolo)
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc

                        'LOOP SOTTO ELEMENTI SEZIONE
                        For indicewiavigazionesotto As Integer = 0 To indiceelementi.Count - 1
                            Dim eleElementoSotto As StrIndiceElementi
                            eleElementoSotto = IndiceElementi(indicewiavigazionesotto)
                            If eleElementoSotto.codificaElementoPadre = eleElementoCorrente.codificaElemento Then
                                strStErrLoc = XBARFT_SommarioSezioneValutativaRiga(eleElementoSotto.stampaTipo & _
                                ChrW(32) & eleElementoSotto.stampaNumero, eleElementoSotto.stampaTitolo)
                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            End If
                        Next
                        'FINE SOTTO ELEMENTI SEZIONE
                        strStErrLoc = XBARFT_SommarioSezioneValutativaCoda()
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                        'FINE COPERTINA SEZIONE

                    Case "CAV"
                        'CAPITOLO VALUTATIVO
                        eleCapitoloCorrente = eleElementoCorrente

                        strStErrLoc = XBARFT_SommarioCapitoloValutativoTesta(eleElementoCorrente.stampaTipo & " " & _
                                                            eleElementoCorrente.stampaNumero, eleElementoCorrente.stampaTitolo)
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc

                        'LOOP SOTTO
                        For indicewiavigazionesotto As Integer = 0 To indiceelementi.Count - 1
                            Dim eleElementoSotto As StrIndiceElementi
                            eleElementoSotto = IndiceElementi(indicewiavigazionesotto)
                            If eleElementoSotto.codificaElementoPadre = eleElementoCorrente.codificaElemento Then
                                strStErrLoc = XBARFT_SommarioCapitoloValutativoRiga(eleElementoSotto.stampaTipo & " " & _
                                eleElementoSotto.stampaNumero, eleElementoSotto.stampaTitolo)
                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            End If
                        Next

                        strStErrLoc = XBARFT_SommarioCapitoloValutativoCoda()
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc

                    ' Evaluative requirement. In order it prints the heading, one row per child
                    ' comma, the evaluation table, the attachments (FT only), the images, and the
                    ' closing tail.
                    Case "REV"
                        'REQUISITO VALUTATIVO
                        eleRequisitoCorrente = eleElementoCorrente
                        Dim strTmpEsito As Boolean = False
                        For loopchildrequisito As Integer = 0 To indiceelementi.Count - 1
                            Dim eleChildRequisito As StrIndiceElementi
                            eleChildRequisito = IndiceElementi(loopchildrequisito)
                            ' This test looks for any "COM" child of any comma kind. Unlike the
                            ' applicability summary, it does not require tipoComma "V".
                            If eleChildRequisito.tipoElemento = "COM" _
                            And eleChildRequisito.codificaElementoPadre = eleElementoCorrente.codificaElemento Then
                                strTmpEsito = True
                                Exit For
                            End If
                        Next

                        ScriviLog(eleElementoCorrente.stampaTipo & " " & eleElementoCorrente.stampaNumero)

                        If strTmpEsito = True Then
                            ' The heading is printed only when the requirement has comma children.
                            ' It receives the current chapter as well, which was set by the last
                            ' "CAV" element met in the walk.
                            strStErrLoc = XBARFT_RequisitoValutativoTesta(eleElementoCorrente, eleCapitoloCorrente)
                        End If

                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc

                        'REQUISITO VALUTATIVO COMMI
                        'LOOP SOTTO COMMI RIGA RISULTATI
                        For loopchildrecommi As Integer = 0 To indiceelementi.Count - 1
                            Dim eleChildRequisito As StrIndiceElementi
                            eleChildRequisito = IndiceElementi(loopchildrecommi)
                            ' Every direct child is taken here, with no type check; in the index
                            ' the children of a requirement are its commas.
                            If eleChildRequisito.codificaElementoPadre = eleElementoCorrente.codificaElemento Then
                                Dim strRisultato As String = ""
                                Select Case statoStampa.staTipo
                                    Case "AR"
                                        ' AR uses the comma's own arrRisultato with the same
                                        ' IntRevisioneAnalisi mapping as the summary.
                                        Select Case eleChildRequisito.arrRisultato
                                            Case IntRevisioneAnalisi.ActRisultato_NonApplicabile
                                                strRisultato = "Non Applicabile"
                                            Case IntRevisioneAnalisi.ActRisultato_Conforme
                                                strRisultato = "Conforme"
                                            Case IntRevisioneAnalisi.ActRisultato_NonConforme
                                                strRisultato = "Non Conforme"
                                            Case Else
                                                strRisultato = ""
                                        End Select
                                    Case "FT"
                                        ' FT uses the comma's ftrRisultato with the same 1 to 4
                                        ' code mapping as the summary.
                                        Select Case eleChildRequisito.ftrRisultato
                                            Case 1
                                                strRisultato = "Non Applicabile"
                                            Case 2
                                                strRisultato = "Conforme"
                                            Case 3
                                                strRisultato = "Non Conforme"
                                            Case 4
                                                strRisultato = "Applicabile"
                                            Case Else
                                                strRisultato = ""
                                        End Select
                                End Select
                                ' Commas of kind "V" print a labelled result row, "Risultato "
                                ' plus type and number, with the description and the result text.
                                ' Any other kind prints its description only, with an empty label
                                ' and result, so the computed result is ignored for those commas.
                                If eleChildRequisito.tipoComma = "V" Then
                                    strStErrLoc = XBARFT_RequisitoValutativoCommiRiga("Risultato " & eleChildRequisito.stampaTipo & " " & _
                                                        eleChildRequisito.stampaNumero, eleChildRequisito.stampaDescrizione, _
                                                        strRisultato)
                                Else
                                    strStErrLoc = XBARFT_RequisitoValutativoCommiRigaNoValutazione("", eleChildRequisito.stampaDescrizione, _
                                                        "")
                                End If

                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                            End If
                        Next
                        'FINE LOOP SOTTO COMMI RIGA RISULTATI

                        'LOOP SOTTO COMMI RIGA VALUTAZIONE 
                        Dim strTmpEsito2 As Boolean = False
                        ' One flag serves all commas of this requirement, so the evaluation table
                        ' head is written lazily before the first evaluation row. It appears at
                        ' most once, and not at all when no comma has evaluation data.
                        Dim tmpValutazionePrintedFT As Boolean = False
                        For loopchildrecommi As Integer = 0 To indiceelementi.Count - 1
                            Dim eleChildRequisito As StrIndiceElementi
                            eleChildRequisito = IndiceElementi(loopchildrecommi)
                            If eleChildRequisito.codificaElementoPadre = eleElementoCorrente.codificaElemento Then
                                Dim strRisultato As String = ""
                                Select Case statoStampa.staTipo
                                    Case "AR"
                                        'ESTRAZI ARR ARD ARV TUTTI QUANTI
                                        If eleChildRequisito.arrEsclusioneVA = 0 Then ' solo le assistite

                                            'Stampa i dati delle valutazioni assistite
                                            Dim tbArValutazioneAssistita As XSalvataggio.ArValutazioneAssistitaDataTable

                                            tbArValutazioneAssistita = New XSalvataggio.ArValutazioneAssistitaDataTable
                                            'ora filtro le assistite per comma
                                            dlSalvataggio.daArValutazioneAssistitaComCodice.SelectCommand.Parameters("comCodice").Value = eleChildRequisito.codiceComma
                                            dlSalvataggio.daArValutazioneAssistitaComCodice.Fill(tbArValutazioneAssistita)

                                            For tmprowcount As Integer = 0 To tbArValutazioneAssistita.Rows.Count - 1
                                                If tmpValutazionePrintedFT = False Then
                                                    strStErrLoc = XBARFT_RequisitoValutativoValutazioneTesta()
                                                    tmpValutazionePrintedFT = True
                                                    If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                                End If


                                                Dim arvRow As XSalvataggio.ArValutazioneAssistitaRow
                                                ' Looks each row up again by comCodice and prints
                                                ' its NC, CO and NA values. Because the table is
                                                ' filtered to one comma code, this lookup keys on
                                                ' the same code for every row.
                                                arvRow = tbArValutazioneAssistita.FindBycomCodice(tbArValutazioneAssistita.Item(tmprowcount).Item("comCodice"))
                                                strStErrLoc = XBARFT_RequisitoValutativoValutazioneRiga(eleChildRequisito.stampaNumero, arvRow.araNC, arvRow.araCO, arvRow.araNA)
                                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                            Next
                                        End If

                                        If eleChildRequisito.arrEsclusioneVA = 1 Then 'solo le valutazioni non assistite
                                            Dim tbArv As XSalvataggio.ArValutazioneDataTable
                                            tbArv = New XSalvataggio.ArValutazioneDataTable
                                            dlSalvataggio.daArValutazioneComCodice.SelectCommand.Parameters("comCodice").Value = eleChildRequisito.codiceComma
                                            dlSalvataggio.daArValutazioneComCodice.Fill(tbArv)

                                            Dim numRighe2 As Integer = tbArv.Rows.Count
                                            ' For an excluded comma (arrEsclusioneVA = 1) with no
                                            ' normal evaluations, one row showing only the comma
                                            ' number is printed. For example, with 0 saved rows
                                            ' this blank row appears; with 2 rows it is skipped
                                            ' and both rows are printed by the loop below instead.
                                            If numRighe2 = 0 Then
                                                If tmpValutazionePrintedFT = False Then
                                                    strStErrLoc = XBARFT_RequisitoValutativoValutazioneTesta()
                                                    tmpValutazionePrintedFT = True
                                                    If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                                End If
                                                strStErrLoc = XBARFT_RequisitoValutativoValutazioneRiga(eleChildRequisito.stampaNumero, "", "", "")
                                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                            End If

                                        End If

                                        'Stampa i dati delle valutazioni normali tutte quante
                                        Dim tbArValutazione As XSalvataggio.ArValutazioneDataTable

                                        tbArValutazione = New XSalvataggio.ArValutazioneDataTable
                                        dlSalvataggio.daArValutazioneComCodice.SelectCommand.Parameters("comCodice").Value = eleChildRequisito.codiceComma
                                        ' The normal evaluations are read again with the same
                                        ' parameter and printed for every AR comma, whatever its
                                        ' arrEsclusioneVA value.
                                        dlSalvataggio.daArValutazioneComCodice.Fill(tbArValutazione)

                                        For tmprowcount As Integer = 0 To tbArValutazione.Rows.Count - 1
                                            If tmpValutazionePrintedFT = False Then
                                                strStErrLoc = XBARFT_RequisitoValutativoValutazioneTesta()
                                                tmpValutazionePrintedFT = True
                                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                            End If

                                            Dim arvRow As XSalvataggio.ArValutazioneRow
                                            arvRow = tbArValutazione.Item(tmprowcount)
                                            ' Each normal evaluation row prints its arvNC, arvCO
                                            ' and arvNA values under the comma number, in the
                                            ' order the adapter returns them.
                                            strStErrLoc = XBARFT_RequisitoValutativoValutazioneRiga(eleChildRequisito.stampaNumero, arvRow.arvNC, arvRow.arvCO, arvRow.arvNA)
                                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc

                                        Next
                                    Case "FT"
                                        'ESTRAZI FTS e FTV SOLO deliberatamente ESPLICITE
                                        Dim tbFtValutazione As XSalvataggio.FtValutazioneDataTable

                                        tbFtValutazione = New XSalvataggio.FtValutazioneDataTable
                                        dlSalvataggio.daFtValutazioneComCodice.SelectCommand.Parameters("comCodice").Value = eleChildRequisito.codiceComma
                                        ' FT prints only the evaluations saved for this comma.
                                        ' There is no blank-row fallback, so a comma without saved
                                        ' rows adds nothing to the table.
                                        dlSalvataggio.daFtValutazioneComCodice.Fill(tbFtValutazione)

                                        For tmprowcount As Integer = 0 To tbFtValutazione.Rows.Count - 1
                                            If tmpValutazionePrintedFT = False Then
                                                strStErrLoc = XBARFT_RequisitoValutativoValutazioneTesta()
                                                tmpValutazionePrintedFT = True
                                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                            End If
                                            Dim ftvRow As XSalvataggio.FtValutazioneRow
                                            ftvRow = tbFtValutazione.Item(tmprowcount)
                                            ' FT rows fill the same three columns with the ftvEC,
                                            ' ftvMA and ftvCO values.
                                            strStErrLoc = XBARFT_RequisitoValutativoValutazioneRiga(eleChildRequisito.stampaNumero, ftvRow.ftvEC, ftvRow.ftvMA, ftvRow.ftvCO)
                                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                        Next
                                End Select
                            End If
                        Next
                        'FINE LOOP SOTTO COMMI RIGA VALUTAZIONE 
                        If tmpValutazionePrintedFT = True Then
                            ' The evaluation table tail is written only when its head was printed
                            ' and the requirement has commas, which keeps the head and tail in
                            ' pairs.
                            If strTmpEsito = True Then
                                strStErrLoc = XBARFT_RequisitoValutativoValutazioneCoda()
                            End If
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                        End If
                        'FINE REQUISITO VALUTATIVO COMMI

                        'REQUISITO VALUTATIVO ALLEGATI
                        Select Case statoStampa.staTipo
                            ' Attachments exist only for the FT document. The head is written
                            ' lazily before the first attachment of any comma, so a requirement
                            ' without attachments prints no attachment table.
                            Case "FT"
                                Dim strTmpEsitoAll As Boolean = False
                                Dim tmpValutazionePrintedAll As Boolean = False
                                For loopchildrecommi As Integer = 0 To indiceelementi.Count - 1
                                    Dim eleChildRequisito As StrIndiceElementi
                                    eleChildRequisito = IndiceElementi(loopchildrecommi)
                                    If eleChildRequisito.codificaElementoPadre = eleElementoCorrente.codificaElemento Then
                                        'ESTRAZI ALLEGATI DEL COMMA
                                        Dim tbAllegatiComma As XSalvataggio.FtAllegatiDataTable

                                        tbAllegatiComma = New XSalvataggio.FtAllegatiDataTable
                                        ' This shared adapter also needs its comCodice parameter
                                        ' set before each Fill.
                                        dlSalvataggio.daFtAllegatiComCodice.SelectCommand.Parameters("comCodice").Value = eleChildRequisito.codiceComma
                                        dlSalvataggio.daFtAllegatiComCodice.Fill(tbAllegatiComma)

                                        For tmprowcount As Integer = 0 To tbAllegatiComma.Rows.Count - 1
                                            If tmpValutazionePrintedAll = False Then
                                                strStErrLoc = XBARFT_RequisitoValutativoAllegatiTesta()
                                                tmpValutazionePrintedAll = True
                                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                            End If
                                            Dim aggRow As XSalvataggio.FtAllegatiRow
                                            aggRow = tbAllegatiComma.Item(tmprowcount)
                                            ' Each attachment row prints the comma number followed
                                            ' by the attachment's number, name, identifier and
                                            ' location.
                                            strStErrLoc = XBARFT_RequisitoValutativoAllegatiRiga(eleChildRequisito.stampaNumero, aggRow.ftaNumero, aggRow.ftaDenominazione, aggRow.ftaIdentificativo, aggRow.ftaCollocazione)
                                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                        Next
                                    End If
                                Next
                                'FINE LOOP SOTTO COMMI RIGA ALLEGATI VALUTAZIONE 
                                If tmpValutazionePrintedAll = True Then
                                    strStErrLoc = XBARFT_RequisitoValutativoAllegatiCoda()
                                    If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                End If
                        End Select
                        'FINE REQUISITO VALUTATIVO ALLEGATI

                        'REQUISITO VALUTATIVO IMMAGINI
                        'LOOP SOTTO COMMI RIGA IMMAGINI VALUTAZIONE
                        Dim strTmpEsitoImg As Boolean = False
                        ' Same lazy head-and-tail pattern for images, with one flag shared across
                        ' all commas of the requirement. It applies to AR and FT alike.
                        Dim tmpValutazionePrintedImg As Boolean = False
                        For loopchildrecommi As Integer = 0 To indiceelementi.Count - 1
                            Dim eleChildRequisito As StrIndiceElementi
                            eleChildRequisito = IndiceElementi(loopchildrecommi)
                            If eleChildRequisito.codificaElementoPadre = eleElementoCorrente.codificaElemento Then
                                Select Case statoStampa.staTipo
                                    Case "AR"
                                        'Stampa immagini dei dati delle valutazioni normali tutte quante
                                        Dim tbArImmagini As XSalvataggio.ArImmaginiDataTable

                                        tbArImmagini = New XSalvataggio.ArImmaginiDataTable
                                        dlSalvataggio.daArImmaginiComCodice.SelectCommand.Parameters("comCodice").Value = eleChildRequisito.codiceComma
                                        dlSalvataggio.daArImmaginiComCodice.Fill(tbArImmagini)

                                        For tmprowcount As Integer = 0 To tbArImmagini.Rows.Count - 1
                                            If tmpValutazionePrintedImg = False Then
                                                strStErrLoc = XBARFT_RequisitoValutativoImmaginiTesta()
                                                tmpValutazionePrintedImg = True
                                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                            End If

                                            Dim arvRow As XSalvataggio.ArImmaginiRow
                                            arvRow = tbArImmagini.Item(tmprowcount)
                                            Dim strPercorsoImmagineArReale As String
                                            ' The stored file name and folder are resolved against
                                            ' the save directory, the same way as for the cover,
                                            ' and the resulting path is handed to the image row
                                            ' writer.
                                            strPercorsoImmagineArReale = ComponiLinkReale(arvRow.ariFile, arvRow.ariPercorso, DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
                                            strStErrLoc = XBARFT_RequisitoValutativoImmaginiRiga(eleChildRequisito.stampaNumero, arvRow.ariDidascalia, strPercorsoImmagineArReale)
                                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc

                                        Next
                                    Case "FT"
                                        'IMMAGINI SOLO deliberatamente ESPLICITE
                                        Dim tbFtImmagini As XSalvataggio.FtImmaginiDataTable

                                        tbFtImmagini = New XSalvataggio.FtImmaginiDataTable
                                        dlSalvataggio.daFtImmaginiComCodice.SelectCommand.Parameters("comCodice").Value = eleChildRequisito.codiceComma
                                        ' FT images are read through their own adapter, with the
                                        ' parameter set to this comma's code before each Fill.
                                        dlSalvataggio.daFtImmaginiComCodice.Fill(tbFtImmagini)

                                        For tmprowcount As Integer = 0 To tbFtImmagini.Rows.Count - 1
                                            If tmpValutazionePrintedImg = False Then
                                                strStErrLoc = XBARFT_RequisitoValutativoImmaginiTesta()
                                                tmpValutazionePrintedImg = True
                                                If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                            End If
                                            Dim ftvRow As XSalvataggio.FtImmaginiRow
                                            ftvRow = tbFtImmagini.Item(tmprowcount)
                                            Dim strPercorsoImmagineFtReale As String
                                            strPercorsoImmagineFtReale = ComponiLinkReale(ftvRow.ftiFile, ftvRow.ftiPercorso, DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
                                            strStErrLoc = XBARFT_RequisitoValutativoImmaginiRiga(eleChildRequisito.stampaNumero, ftvRow.ftiDidascalia, strPercorsoImmagineFtReale)
                                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                                        Next
                                End Select
                            End If
                        Next
                        'FINE LOOP SOTTO COMMI RIGA IMMAGINI VALUTAZIONE 
                        If tmpValutazionePrintedImg = True Then
                            ' Closes the image table only when at least one image row was written.
                            strStErrLoc = XBARFT_RequisitoValutativoImmaginiCoda()
                            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
                        End If
                        'FINE REQUISITO VALUTATIVO IMMAGINI

                        strStErrLoc = XBARFT_RequisitoValutativoCoda()
                        If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc


                    ' A comma only updates the current-comma field here. Its content is printed
                    ' while processing its parent "REV" element, which appears earlier in the
                    ' index. Any element type not listed matches no case and prints nothing, but
                    ' it still advances the progress bar.
                    Case "COM"
                        'COMMA
                        eleCommaCorrente = eleElementoCorrente

                End Select

            Next
            '################ FINE LOOP PRINCIPALE ######################


            '############ INTESTAZIONE ######################################

            tbIntestazioni = New XSalvataggio.IntestazioniDataTable
            dlSalvataggio.daIntestazioni.Fill(tbIntestazioni)
            ' Looks up the header row by the literal key "intestazione" and picks the image or
            ' no-image writer with the same rules as the cover. The cover's path variable is
            ' reused for the header image path.
            intestazioneRow = tbIntestazioni.FindByintCodice("intestazione")
            If Not intestazioneRow Is Nothing Then
                strPercorsoImmagineCopertinaReale = ComponiLinkReale(intestazioneRow.intFile, intestazioneRow.intPercorso,
                                                                 DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
                If strPercorsoImmagineCopertinaReale <> "" Then
                    strStErrLoc = XBARFT_Intestazione_Immagine(intestazioneRow, strPercorsoImmagineCopertinaReale)
                Else
                    strStErrLoc = XBARFT_Intestazione_NoImmagine(intestazioneRow)
                End If
            Else
                ' When no "intestazione" row exists, Nothing is passed, as for the cover.
                strStErrLoc = XBARFT_Intestazione_NoImmagine(intestazioneRow)
            End If
            If strStErrLoc <> "" Or statoStampa.staEsecuzioneStampaInCorsoAnnullata Then Return strStErrLoc
            ProgressBarStampa.Value = ProgressBarStampa.Value + 1
            System.Windows.Forms.Application.DoEvents()
            '############ END INTESTAZIONE ##################################

            'FINE DELLA STAMPA

            strStErrLoc = XBARFT_Coda()

        Catch exce As Exception
            ' Any exception from the adapters or writers is turned into this fixed message and the
            ' exception itself is dropped, so callers get only text back and never an exception.
            strStErrLoc = "Si è verificato un errore non previsto durante il processo di stampa"
        End Try
        Return strStErrLoc
    End Function

End Class
