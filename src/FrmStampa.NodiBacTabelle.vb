' Builds the XML body of a printed report piece by piece. Each function fetches an XML template
' from the Variabili table of ClassMain.dlModulo, using a key equal to its own name. It runs
' PuliziaImpostazioneXML on that template with the current print font, fills its #...# markers
' from a saved ArCriticitaRow or IntestazioniRow, and appends the result to the shared
' StringBuilder sb. Because every function writes into the same sb, the head, rows and tail of
' each table appear in the order the functions are called. Each function returns an empty string
' on success, or a fixed Italian error message when the template is missing or any exception is
' raised; in that case nothing is appended.
Partial Public Class FrmStampa
    Inherits System.Windows.Forms.Form


#Region " DICHIARAZIONI"

#End Region


#Region " NOTA BAC 17022008 "

#Region " FUNZIONI STAMPA NOTA BAC "

    ''' <summary>
    ''' Fills one row of the risk-analysis table from dr, numbers it with progrEle and appends it to
    ''' sb. When dr is Nothing every cell is blank and both class colors fall back to "auto", so an
    ''' empty row is still emitted. dr is passed ByRef but is never reassigned here.
    ''' </summary>
    Private Function XBAC_TabellaAnalisiRighe(ByRef dr As XSalvataggio.ArCriticitaRow, ByVal progrEle As Integer) As String
        Dim descErr As String = ""
        Try
            Dim nomevar As String = "XBAC_TabellaAnalisiRighe"
            Dim dests As String = ""
            ' The template key is the function's own name. If no Variabili row exists, the Else
            ' branch returns the error text and no row is written.
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                ' Cleanup runs on the raw template before any field value is inserted, so the font
                ' setting is applied to the template alone and the inserted values never pass
                ' through it.
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)
                ' Every field starts as an empty string, so each marker is still replaced, with an
                ' empty paragraph, when dr is Nothing.
                Dim progr As String = ""
                Dim per As String = ""
                Dim descper As String = ""
                Dim locper As String = ""
                Dim cicloVita As String = ""
                Dim perEsp As String = ""
                Dim sil As String = ""
                Dim plo As String = ""
                Dim sein As String = ""
                Dim avin As String = ""
                Dim frin As String = ""
                Dim clin As String = ""
                Dim prin As String = ""
                Dim misSic As String = ""
                Dim seout As String = ""
                Dim frout As String = ""
                Dim clout As String = ""
                Dim prout As String = ""
                Dim avout As String = ""
                Dim sicSi As String = ""
                Dim sicNo As String = ""
                Dim silDescr As String = ""
                Dim ploDescr As String = ""
                Dim clInColor As String = ""
                Dim clOutColor As String = ""

                If dr IsNot Nothing Then
                    progr = progrEle.ToString
                    descper = dr.arcPericolo
                    ' Gravity, frequency, probability, avoidability and class scores are turned
                    ' into text with ToString, for both the input state and the output state.
                    sein = dr.arcGravitaSeIn.ToString
                    frin = dr.arcFrequenzaFrIn.ToString
                    prin = dr.arcProbabilitaPrIn.ToString
                    avin = dr.arcEvitabilitaAvIn.ToString
                    clin = dr.arcClasseClIn.ToString
                    seout = dr.arcGravitaSeOut.ToString
                    frout = dr.arcFrequenzaFrOut.ToString
                    prout = dr.arcProbabilitaPrOut.ToString
                    avout = dr.arcEvitabilitaAvOut.ToString
                    clout = dr.arcClasseClOut.ToString
                    misSic = dr.arcMisureSicurezza
                    ' Life-cycle phases and operations share one cell: they are joined with a
                    ' carriage return inside the single string passed to
                    ' ParagrafoXMLGiustificatoOtto.
                    cicloVita = dr.arcFasiDiVita.ToString & ControlChars.Cr & dr.arcOperazioni.ToString
                    locper = dr.arcLocazionePericolo.ToString
                    perEsp = dr.arcPersoneEsposte.ToString
                    silDescr = dr.arcClasseClDescrizioneSil.ToString
                    ploDescr = dr.arcClasseClDescrizionePl.ToString
                    ' The adequacy check compares the lowercased text with "si" and "no". "SI"
                    ' ticks #SICSI_#, "No" ticks #SICNO_#, and any other value (an empty string,
                    ' or an accented "Sì", which lowercases to "sì") leaves both boxes empty.
                    If dr.arcSicurezzaAdeguata.ToLower = "si" Then
                        sicSi = "X"
                    End If
                    If dr.arcSicurezzaAdeguata.ToLower = "no" Then
                        sicNo = "X"
                    End If
                    ' The #PER_# cell is filled from arcTempStrA, while the hazard text
                    ' arcPericolo goes to the separate #DESCPER_# cell.
                    per = dr.arcTempStrA.ToString
                End If

                ' Class colors are matched case-insensitively through UCase: "giallo" gives
                ' FFFF00, "Arancio" gives FF9900, and any other name, or a missing row, gives
                ' "auto".
                Select Case If(dr Is Nothing, "", UCase(dr.arcClasseClColoreIn))
                    Case "GIALLO"
                        clInColor = "FFFF00"
                    Case "ARANCIO"
                        clInColor = "FF9900"
                    Case Else
                        clInColor = "auto"
                End Select

                ' The same mapping is applied to the output class. The two colors are chosen
                ' independently, so a yellow input class with an unknown output color yields
                ' FFFF00 and auto.
                Select Case If(dr Is Nothing, "", UCase(dr.arcClasseClColoreOut))
                    Case "GIALLO"
                        clOutColor = "FFFF00"
                    Case "ARANCIO"
                        clOutColor = "FF9900"
                    Case Else
                        clOutColor = "auto"
                End Select

                ' Replace substitutes every occurrence of a marker and silently skips markers the
                ' template lacks. Numbers and scores go through ParagrafoXMLOtto, free text
                ' through its justified variant. Replacements run one after another on the growing
                ' string, so a field value that itself contained a later marker such as #PER_#
                ' would be substituted as well.
                dests = dests.Replace("#SN_#", ClassMain.ParagrafoXMLOtto(progr))
                dests = dests.Replace("#CICLOVITA_#", ClassMain.ParagrafoXMLGiustificatoOtto(cicloVita))
                dests = dests.Replace("#PER_#", ClassMain.ParagrafoXMLGiustificatoOtto(per))
                dests = dests.Replace("#LOCPER_#", ClassMain.ParagrafoXMLGiustificatoOtto(locper))
                dests = dests.Replace("#DESCPER_#", ClassMain.ParagrafoXMLGiustificatoOtto(descper))
                dests = dests.Replace("#PERESP_#", ClassMain.ParagrafoXMLGiustificatoOtto(perEsp))
                dests = dests.Replace("#SEIN_#", ClassMain.ParagrafoXMLOtto(sein))
                dests = dests.Replace("#FRIN_#", ClassMain.ParagrafoXMLOtto(frin))
                dests = dests.Replace("#PRIN_#", ClassMain.ParagrafoXMLOtto(prin))
                dests = dests.Replace("#AVIN_#", ClassMain.ParagrafoXMLOtto(avin))
                dests = dests.Replace("#CLIN_#", ClassMain.ParagrafoXMLOtto(clin))
                dests = dests.Replace("#MISSIC_#", ClassMain.ParagrafoXMLGiustificatoOtto(misSic))
                dests = dests.Replace("#SEOUT_#", ClassMain.ParagrafoXMLOtto(seout))
                dests = dests.Replace("#FROUT_#", ClassMain.ParagrafoXMLOtto(frout))
                dests = dests.Replace("#PROUT_#", ClassMain.ParagrafoXMLOtto(prout))
                dests = dests.Replace("#AVOUT_#", ClassMain.ParagrafoXMLOtto(avout))
                dests = dests.Replace("#CLOUT_#", ClassMain.ParagrafoXMLOtto(clout))
                ' Only the adequacy box that matched receives an "X"; the other gets an empty
                ' paragraph.
                dests = dests.Replace("#SICSI_#", ClassMain.ParagrafoXMLOtto(sicSi))
                dests = dests.Replace("#SICNO_#", ClassMain.ParagrafoXMLOtto(sicNo))
                dests = dests.Replace("#SIL_#", ClassMain.ParagrafoXMLOtto(silDescr))
                dests = dests.Replace("#PL_#", ClassMain.ParagrafoXMLOtto(ploDescr))
                ' The colors are inserted as bare values, not wrapped in a paragraph, so the
                ' template must put #COLCLIN_# and #COLCLOUT_# where a color value alone is valid.
                dests = dests.Replace("#COLCLIN_#", clInColor)
                dests = dests.Replace("#COLCLOUT_#", clOutColor)

                ' Appending is the last step, so an exception anywhere above leaves sb untouched
                ' for this row.
                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            ' Any exception is swallowed and reported with the same text as a missing template, so
            ' callers cannot tell the two cases apart from the return value.
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Appends the closing part of the risk-analysis table. The template is copied after font
    ''' cleanup with no substitution, so any marker left in it reaches sb unchanged.
    ''' </summary>
    Private Function XBAC_TabellaAnalisiCoda() As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaAnalisiCoda"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Opens the comments table. Like the other head and tail functions, it only fetches, cleans
    ''' and appends a fixed template.
    ''' </summary>
    Private Function XBAC_TabellaCommentiTesta() As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaCommentiTesta"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Appends the fixed opening of the models table whose rows come from XBAC_TabellaModelliRighe.
    ''' </summary>
    Private Function XBAC_TabellaModelliTesta() As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaModelliTesta"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Appends the fixed opening of the table filled by XBAC_TabellaMisRiRighe.
    ''' </summary>
    Private Function XBAC_TabellaMisRiTesta() As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaMisRiTesta"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Declared without an As clause, so its return type is Object; the value returned is still the
    ''' descErr string, which is empty on success.
    ''' </summary>
    Private Function XBAC_TabellaMisInfTesta()
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaMisInfTesta"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Emits one comments row, with the number in #SN_# and arcCommenti in #COMMENTO_#. Unlike the
    ''' analysis table, it uses ParagrafoXML and ParagrafoXMLGiustificato rather than the Otto
    ''' variants. With dr Nothing both cells are empty paragraphs.
    ''' </summary>
    Private Function XBAC_TabellaCommentiRighe(ByRef dr As XSalvataggio.ArCriticitaRow, ByVal progrEle As Integer) As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaCommentiRighe"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                Dim Progr As String = ""
                Dim commento As String = ""

                If dr IsNot Nothing Then
                    Progr = progrEle.ToString
                    commento = dr.arcCommenti
                End If

                dests = dests.Replace("#SN_#", ClassMain.ParagrafoXML(Progr))
                dests = dests.Replace("#COMMENTO_#", ClassMain.ParagrafoXMLGiustificato(commento))

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Emits one models row from arcModelli, numbered with progrEle; its structure and its handling
    ''' of a Nothing row match XBAC_TabellaCommentiRighe.
    ''' </summary>
    Private Function XBAC_TabellaModelliRighe(ByRef dr As XSalvataggio.ArCriticitaRow, ByVal progrEle As Integer) As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaModelliRighe"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                Dim Progr As String = ""
                Dim modello As String = ""

                If dr IsNot Nothing Then
                    Progr = progrEle.ToString
                    modello = dr.arcModelli
                End If

                dests = dests.Replace("#SN_#", ClassMain.ParagrafoXML(Progr))
                dests = dests.Replace("#MODELLO_#", ClassMain.ParagrafoXMLGiustificato(modello))

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Emits one row with up to three risk-reduction measures, each built from a description field
    ''' and its matching Imm field.
    ''' </summary>
    Private Function XBAC_TabellaMisRiRighe(ByRef dr As XSalvataggio.ArCriticitaRow, ByVal progrEle As Integer) As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaMisRiRighe"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                Dim Progr As String = ""
                Dim misRi1 As String = ""
                Dim misRi2 As String = ""
                Dim misRi3 As String = ""

                Dim PosInd As Integer
                Dim desc As String
                ' Without dr the number and all three measure cells stay empty, but the row is
                ' still appended.
                If dr IsNot Nothing Then
                    Progr = progrEle.ToString

                    ' Only the text before the dashed separator (a run of dashes framed by spaces)
                    ' is kept. InStr is 1-based and returns 0 when the separator is absent.
                    ' Example: "Barriera" followed by the separator and "dettagli" gives PosInd 9
                    ' and desc "Barriera"; text without the separator is used whole.
                    PosInd = InStr(dr.arcRid1, " ------------------------------ ")
                    If PosInd > 0 Then
                        desc = Mid(dr.arcRid1, 1, PosInd - 1)
                    Else
                        desc = dr.arcRid1
                    End If
                    ' An empty description drops the measure entirely, even when arcRid1Imm has a
                    ' value. Otherwise the Imm text follows after " - ", as in "Barriera - " plus
                    ' arcRid1Imm. A separator at position 1 also leaves desc empty.
                    If desc <> "" Then
                        misRi1 = desc & " - " & dr.arcRid1Imm
                    Else
                        misRi1 = ""
                    End If

                    ' The second measure repeats the same split and join on arcRid2 and
                    ' arcRid2Imm.
                    PosInd = InStr(dr.arcRid2, " ------------------------------ ")
                    If PosInd > 0 Then
                        desc = Mid(dr.arcRid2, 1, PosInd - 1)
                    Else
                        desc = dr.arcRid2
                    End If
                    If desc <> "" Then
                        misRi2 = desc & " - " & dr.arcRid2Imm
                    Else
                        misRi2 = ""
                    End If

                    ' The third measure does the same on arcRid3. desc is reassigned before each
                    ' check, so no value carries over from the previous measure.
                    PosInd = InStr(dr.arcRid3, " ------------------------------ ")
                    If PosInd > 0 Then
                        desc = Mid(dr.arcRid3, 1, PosInd - 1)
                    Else
                        desc = dr.arcRid3
                    End If
                    If desc <> "" Then
                        misRi3 = desc & " - " & dr.arcRid3Imm
                    Else
                        misRi3 = ""
                    End If
                End If

                dests = dests.Replace("#SN_#", ClassMain.ParagrafoXML(Progr))
                dests = dests.Replace("#MISRI1_#", ClassMain.ParagrafoXMLGiustificato(misRi1))
                dests = dests.Replace("#MISRI2_#", ClassMain.ParagrafoXMLGiustificato(misRi2))
                dests = dests.Replace("#MISRI3_#", ClassMain.ParagrafoXMLGiustificato(misRi3))

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Emits one information-measures row: the instructions text first, then one line per pictogram
    ''' entry in arcPitt, each with its image produced by ImmagineXML.
    ''' </summary>
    Private Function XBAC_TabellaMisInfRighe(ByRef dr As XSalvataggio.ArCriticitaRow, ByVal progrEle As Integer) As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaMisInfRighe"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                Dim Progr As String = ""
                Dim misInf As String = ""
                Dim pitt As String = ""
                If dr IsNot Nothing Then
                    Progr = progrEle.ToString
                    ' The trailing #MISINF_# keeps a marker after the instructions paragraph, so
                    ' the pictogram lines found below can be chained after it. With dr Nothing,
                    ' misInf is empty and the marker is consumed by an empty paragraph.
                    misInf = dr.arcIstrPitt & vbCrLf & "#MISINF_#"
                    pitt = dr.arcPitt
                End If

                ' The number and the instructions are placed first; the loop below then works on
                ' the string that already contains them.
                dests = dests.Replace("#SN_#", ClassMain.ParagrafoXML(Progr))
                dests = dests.Replace("#MISINF_#", ClassMain.ParagrafoXMLGiustificato(misInf))

                Dim PosInd As Integer
                Dim Posx As Integer
                Dim pit1 As String
                Dim pitDesc As String
                Dim pit2 As String
                Dim Desc As String

                ' arcPitt is split on carriage returns. When InStr finds none it returns 0, which
                ' marks the remainder as the last segment and sets Posx to -1 so the loop ends
                ' after that pass; the loop therefore always runs at least once. Mid at Posx + 2
                ' skips the CR and the character after it, so lines are expected to end in CR LF.
                ' Example: "Guanti # g.png" & vbCrLf & "Casco # c.png" gives Posx 15 and pit1
                ' "Guanti # g.png", then a final pass on "Casco # c.png".
                Posx = InStr(pitt, Chr(13), CompareMethod.Binary)
                Desc = pitt
                While Posx >= 0
                    If Posx = 0 Then
                        pit1 = Desc
                        Posx = -1
                    Else
                        pit1 = Mid(Desc, 1, Posx - 1)
                        Desc = Mid(Desc, Posx + 2, Len(Desc))
                        Posx = InStr(Desc, Chr(13), CompareMethod.Binary)
                    End If

                    ' A segment counts only if it contains " # ". The text before it becomes the
                    ' caption, and the text from three characters after its start becomes the
                    ' image file for ImmagineXML. Segments without it, including an empty arcPitt,
                    ' add nothing.
                    PosInd = InStr(pit1, " # ", CompareMethod.Binary)
                    If PosInd > 0 Then
                        pitDesc = Mid(pit1, 1, PosInd - 1)
                        pit2 = Mid(pit1, PosInd + 3, Len(pit1))

                        ' Each line with a separator replaces the marker with a paragraph that ends
                        ' in a new marker, so pictogram lines pile up in order. The image is then
                        ' placed where #PITTIMMAGINE# was.
                        misInf = pitDesc & vbTab & "#PITTIMMAGINE#" & vbCrLf & "#MISINF_#"
                        dests = dests.Replace("#SN_#", ClassMain.ParagrafoXML(Progr))
                        dests = dests.Replace("#MISINF_#", ClassMain.ParagrafoXMLGiustificato(misInf))
                        Dim msg As String = ""
                        ' Every pictogram gets the same fixed arguments. Any text ImmagineXML
                        ' leaves in msg is written to the log, and the row is still built and
                        ' appended.
                        dests = dests.Replace("#PITTIMMAGINE#", ClassMain.ImmagineXML("", pit2, 400, 800, "centrato", msg))
                        If msg <> "" Then
                            ScriviLog(msg)
                        End If
                    End If
                End While

                ' The last marker left by the chain is removed, so no literal #MISINF_# reaches
                ' the printed document.
                dests = dests.Replace("#MISINF_#", "")

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function


    ''' <summary>
    ''' Closes the comments table opened by XBAC_TabellaCommentiTesta.
    ''' </summary>
    Private Function XBAC_TabellaCommentiCoda() As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaCommentiCoda"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Closes the models table; the cleaned template is appended without substitution.
    ''' </summary>
    Private Function XBAC_TabellaModelliCoda() As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaModelliCoda"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Closes the risk-reduction measures table.
    ''' </summary>
    Private Function XBAC_TabellaMisRiCoda() As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaMisRiCoda"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Closes the information-measures table.
    ''' </summary>
    Private Function XBAC_TabellaMisInfCoda() As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaMisInfCoda"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Opens the residual-risks table whose rows come from XBAC_TabellaRischiResiduiRighe.
    ''' </summary>
    Private Function XBAC_TabellaRischiResiduiTesta() As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaRischiResiduiTesta"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Emits one residual-risk row, with the number in #SN_# and arcRischiResiduiCommento in
    ''' #COMMENTORR_#; both cells are empty when dr is Nothing.
    ''' </summary>
    Private Function XBAC_TabellaRischiResiduiRighe(ByRef dr As XSalvataggio.ArCriticitaRow, ByVal progrEle As Integer) As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaRischiResiduiRighe"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                Dim Progr As String = ""
                Dim comm As String = ""
                If dr IsNot Nothing Then
                    Progr = progrEle.ToString
                    comm = dr.arcRischiResiduiCommento
                End If

                dests = dests.Replace("#SN_#", ClassMain.ParagrafoXML(Progr))
                dests = dests.Replace("#COMMENTORR_#", ClassMain.ParagrafoXMLGiustificato(comm))

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    Private Function XBAC_TabellaRischiResiduiCoda() As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_TabellaRischiResiduiCoda"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Appends the page header with the company name as text. The labels are fixed Italian strings
    ''' and the document type comes from statoStampa.staTipoDescrizione, so with dr Nothing the
    ''' labels and the type are still printed and only the values are blank.
    ''' </summary>
    Private Function XBAC_Intestazione_NoImmagine(ByRef dr As XSalvataggio.IntestazioniRow) As String
        Dim descErr As String = ""
        Try
            Dim nomevar As String = "XBAC_Intestazione_NoImmagine"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)
                Dim intAzienda As String = ""
                Dim tipodesc As String = statoStampa.staTipoDescrizione
                Dim intnume As String = "Doc. Numero"
                Dim intnumv As String = ""
                Dim intDatae As String = "Data:"
                Dim intDatav As String = ""
                Dim intReve As String = "Revisione:"
                Dim intRevv As String = ""
                Dim intPage As String = "Pagina:"
                If dr IsNot Nothing Then
                    intAzienda = dr.intAzienda
                    intDatav = dr.intData
                    intnumv = dr.intDocumentoNumero
                    intRevv = dr.intRevisioneNumero
                End If
                ' #INTNUM# and #INTNUM_# are distinct markers (label and value), and neither is a
                ' substring of the other, so the order of these replacements does not matter; the
                ' same holds for the data and revision pairs.
                dests = dests.Replace("#INTAZIENDA#", ClassMain.ParagrafoXML(intAzienda))
                dests = dests.Replace("#INTTIPO#", ClassMain.ParagrafoXML(tipodesc))
                dests = dests.Replace("#INTNUM#", ClassMain.ParagrafoXML(intnume))
                dests = dests.Replace("#INTNUM_#", ClassMain.ParagrafoXML(intnumv))
                dests = dests.Replace("#INTDATA#", ClassMain.ParagrafoXML(intDatae))
                dests = dests.Replace("#INTDATA_#", ClassMain.ParagrafoXML(intDatav))
                dests = dests.Replace("#INTREV#", ClassMain.ParagrafoXML(intReve))
                dests = dests.Replace("#INTREV_#", ClassMain.ParagrafoXML(intRevv))
                ' #INTPAG# receives only the label; no page number value is substituted here.
                dests = dests.Replace("#INTPAG#", ClassMain.ParagrafoXML(intPage))
                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Builds the same header as XBAC_Intestazione_NoImmagine, except that #INTAZIENDA# is replaced
    ''' by an image built from fileimmagine, with the company name passed along to ImmagineXML.
    ''' </summary>
    Private Function XBAC_Intestazione_Immagine(ByRef dr As XSalvataggio.IntestazioniRow, ByVal fileimmagine As String) As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_Intestazione_Immagine"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)
                Dim intAzienda As String = ""
                Dim tipodesc As String = statoStampa.staTipoDescrizione
                Dim intnume As String = "Doc. Numero"
                Dim intnumv As String = ""
                Dim intDatae As String = "Data:"
                Dim intDatav As String = ""
                Dim intReve As String = "Revisione:"
                Dim intRevv As String = ""
                Dim intPage As String = "Pagina:"
                If dr IsNot Nothing Then
                    intAzienda = dr.intAzienda
                    intDatav = dr.intData
                    intnumv = dr.intDocumentoNumero
                    intRevv = dr.intRevisioneNumero
                End If
                dests = dests.Replace("#INTTIPO#", ClassMain.ParagrafoXML(tipodesc))
                dests = dests.Replace("#INTNUM#", ClassMain.ParagrafoXML(intnume))
                dests = dests.Replace("#INTNUM_#", ClassMain.ParagrafoXML(intnumv))
                dests = dests.Replace("#INTDATA#", ClassMain.ParagrafoXML(intDatae))
                dests = dests.Replace("#INTDATA_#", ClassMain.ParagrafoXML(intDatav))
                dests = dests.Replace("#INTREV#", ClassMain.ParagrafoXML(intReve))
                dests = dests.Replace("#INTREV_#", ClassMain.ParagrafoXML(intRevv))
                dests = dests.Replace("#INTPAG#", ClassMain.ParagrafoXML(intPage))
                Dim msg As String = ""
                ' The image is placed after all text markers. A message from ImmagineXML is logged
                ' but does not make the function return an error.
                dests = dests.Replace("#INTAZIENDA#", ClassMain.ImmagineXML(intAzienda, fileimmagine, 75, 225, "centrato", msg))
                If msg <> "" Then
                    ScriviLog(msg)
                End If
                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

    ''' <summary>
    ''' Appends the fixed opening of the revisions table after font cleanup, with no placeholder
    ''' substitution.
    ''' </summary>
    Private Function XBAC_RevisioniTesta() As String
        Dim descErr As String = ""

        Try
            Dim nomevar As String = "XBAC_RevisioniTesta"
            Dim dests As String = ""
            Dim varrow As XModulo.VariabiliRow = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nomevar)
            If varrow IsNot Nothing Then
                dests = varrow.varValore
                dests = ClassMain.PuliziaImpostazioneXML(dests, statoStampa.staFontStampa)

                sb.Append(dests)
            Else
                descErr = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            descErr = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return descErr
    End Function

#End Region

#End Region

End Class
