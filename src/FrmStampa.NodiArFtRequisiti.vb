' Builds a printed report as XML one block at a time. Each function reads an XML template stored
' in the Variabili table under a key equal to its own name, cleans it through
' PuliziaImpostazioneXML with the current print font, fills its #TOKEN# placeholders, and appends
' the result to the shared sb buffer. Values go into placeholders through ParagrafoXML,
' ParagrafoXMLGiustificato or ImmagineXML. Because the functions write into sb instead of
' returning text, the output follows the exact order in which a caller invokes them: a Testa, then
' one Riga per item, then the matching Coda. The return value is empty on success and holds a
' fixed Italian error message when the template row is missing or any step throws, so callers must
' check it. statoStampa supplies the font, the report type code and the type description used on
' headers and covers.
Imports System.Text
Imports CynoRo.ClassMain
Imports System.Drawing.Printing
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars

Partial Public Class FrmStampa
    Inherits Form

#Region "Variabili Form"

#End Region

#Region "Metodi generici XBARFT"

    ''' <summary>
    ''' Appends the template stored under XBARFT_DisposizioniCoda with no substitutions, so the
    ''' cleaned template text is exactly what reaches sb.
    ''' </summary>
    Private Function XBARFT_DisposizioniCoda() As String

        ' An empty return means success. Every failure path below overwrites it with the error
        ' message, and the caller sees nothing else.
        XBARFT_DisposizioniCoda = ""

        Try
            ' This literal must match a varVariabile value in the Variabili table exactly. The
            ' lookup depends on the string, not on the function name, so the two must be kept in
            ' step by hand.
            Dim varCostante As String = "XBARFT_DisposizioniCoda"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            ' FindByvarVariabile yields Nothing when no row has this key. That case is reported as
            ' an error and leaves sb unchanged.
            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perché non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)
                ' Appending is the last step, so an exception thrown earlier, for example during
                ' cleanup, never leaves a partial fragment in sb.
                sb.Append(varXML)
            Else
                XBARFT_DisposizioniCoda = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            ' Any exception is turned into the same message as a missing template, so the caller
            ' cannot tell a missing key from a failure during cleanup.
            XBARFT_DisposizioniCoda = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Appends the template under XBARFT_NormeTesta unchanged. Where it lands in the document
    ''' depends only on when it is called relative to the row and closing functions that write into
    ''' the same sb.
    ''' </summary>
    Private Function XBARFT_NormeTesta() As String

        XBARFT_NormeTesta = ""

        Try
            ' The key differs from the other no-substitution functions only by this literal, so a
            ' mistyped value silently selects nothing and produces the error return.
            Dim varCostante As String = "XBARFT_NormeTesta"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perché non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)
                sb.Append(varXML)
            Else
                XBARFT_NormeTesta = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_NormeTesta = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Appends one row of the standards list. #QNRIF# takes norRiferimento, #QNTIT# takes norTitolo
    ''' and #QNTIP# takes norTipo, each wrapped by ParagrafoXMLGiustificato so the cells are
    ''' justified.
    ''' </summary>
    Private Function XBARFT_NormeRighe(ByRef dr As XSalvataggio.NormeRow, ByVal numero As Integer) As String

        XBARFT_NormeRighe = ""

        Try
            Dim varCostante As String = "XBARFT_NormeRighe"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim qNRifBarriere As String
            Dim qNTitolo As String
            Dim qNTipo As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                ' These defaults are used when dr is Nothing: the row is still appended, with all
                ' three cells built from empty strings, instead of failing.
                qNRifBarriere = ""
                qNTitolo = ""
                qNTipo = ""

                ' dr is passed ByRef but only read here, so the caller's row reference is never
                ' replaced.
                If Not dr Is Nothing Then
                    qNRifBarriere = dr.norRiferimento
                    qNTitolo = dr.norTitolo
                    qNTipo = dr.norTipo
                End If

                ' String.Replace swaps every occurrence of the token, and a token missing from the
                ' template is ignored without error. Later Replace calls also scan the text
                ' inserted by earlier ones.
                varXML = varXML.Replace("#QNRIF#", ParagrafoXMLGiustificato(qNRifBarriere))
                varXML = varXML.Replace("#QNTIT#", ParagrafoXMLGiustificato(qNTitolo))
                varXML = varXML.Replace("#QNTIP#", ParagrafoXMLGiustificato(qNTipo))

                ' The row is appended only after all three placeholders are filled, so one call
                ' adds exactly one complete row to sb.
                sb.Append(varXML)
            Else
                XBARFT_NormeRighe = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_NormeRighe = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Appends the template under XBARFT_NormeCoda unchanged, after any rows added by
    ''' XBARFT_NormeRighe, since all of them share sb and keep call order.
    ''' </summary>
    Private Function XBARFT_NormeCoda() As String

        XBARFT_NormeCoda = ""

        Try
            Dim varCostante As String = "XBARFT_NormeCoda"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)
                sb.Append(varXML)
            Else
                ' A missing closing template is reported through the return value only. Rows
                ' already appended by earlier calls stay in sb.
                XBARFT_NormeCoda = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_NormeCoda = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function
#End Region

#Region "Metodi XBARFT_QuadroNormativo"

    ''' <summary>
    ''' Appends the template under XBARFT_QuadroNormativoCoda with no substitutions. A failure here
    ''' leaves everything earlier in sb untouched and only sets the return message.
    ''' </summary>
    Private Function XBARFT_QuadroNormativoCoda() As String

        XBARFT_QuadroNormativoCoda = ""

        Try
            Dim varCostante As String = "XBARFT_QuadroNormativoCoda"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perché non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)
                sb.Append(varXML)
            Else
                XBARFT_QuadroNormativoCoda = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_QuadroNormativoCoda = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

#End Region

#Region "Metodi XBARFT_RequisitoValutativo"

#Region "XBARFT_RequisitoValutativoTesta"

    ''' <summary>
    ''' Appends the heading of one evaluated requirement. The chapter and the requirement are each
    ''' rendered as number, a space, then title: stampaNumero "3.1" with stampaTitolo "Accessi"
    ''' gives "3.1 Accessi".
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoTesta(ByVal req As StrIndiceElementi, ByVal cap As StrIndiceElementi) As String

        XBARFT_RequisitoValutativoTesta = ""

        Try
            Dim varCostante As String = "XBARFT_RequisitoValutativoTesta"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim requisito As String
            Dim capitolo As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                ' There is no separator logic. An empty stampaNumero still produces a leading
                ' space, so "" and "Accessi" give " Accessi".
                capitolo = cap.stampaNumero & " " & cap.stampaTitolo
                requisito = req.stampaNumero & " " & req.stampaTitolo

                ' Both values use ParagrafoXML, not the justified form used for the norm and
                ' evaluation text cells, so headings keep the template's own alignment.
                varXML = varXML.Replace("#CAPVAL#", ParagrafoXML(capitolo))
                varXML = varXML.Replace("#REQVAL#", ParagrafoXML(requisito))

                ' Only one heading is appended per call. The clause, evaluation, attachment and
                ' image blocks for the same requirement must be added by later calls on the same
                ' sb.
                sb.Append(varXML)
            Else
                XBARFT_RequisitoValutativoTesta = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_RequisitoValutativoTesta = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

#End Region

#Region "XBARFT_RequisitoValutativoCommi..."

    ''' <summary>
    ''' Appends one clause row, mapping comnum, comtesto and comris to #COMNUM#, #COMTESTO# and
    ''' #COMRIS#. The values are used exactly as received, with no trimming or defaulting.
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoCommiRiga(ByVal comnum As String, ByVal comtesto As String, ByVal comris As String) As String

        XBARFT_RequisitoValutativoCommiRiga = ""

        Try
            Dim varCostante As String = "XBARFT_RequisitoValutativoCommiRiga"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim comNumVal As String
            Dim comTestoVal As String
            Dim comRisVal As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                ' The local copies change nothing, so the arguments reach ParagrafoXML unchanged.
                comNumVal = comnum
                comTestoVal = comtesto
                comRisVal = comris

                ' All three cells use ParagrafoXML, so even the long clause text is not justified,
                ' unlike the evaluation row cells.
                varXML = varXML.Replace("#COMNUM#", ParagrafoXML(comNumVal))
                varXML = varXML.Replace("#COMTESTO#", ParagrafoXML(comTestoVal))
                varXML = varXML.Replace("#COMRIS#", ParagrafoXML(comRisVal))

                sb.Append(varXML)
            Else
                XBARFT_RequisitoValutativoCommiRiga = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_RequisitoValutativoCommiRiga = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' The code is identical to XBARFT_RequisitoValutativoCommiRiga, with the same three
    ''' placeholders. Only the template key differs, so any layout difference for this row kind
    ''' lives entirely in the stored template.
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoCommiRigaNoValutazione(ByVal comnum As String, ByVal comtesto As String, ByVal comris As String) As String

        XBARFT_RequisitoValutativoCommiRigaNoValutazione = ""

        Try
            ' Because the placeholders match those of the evaluated row, the two templates stay
            ' interchangeable for this code as long as each keeps #COMNUM#, #COMTESTO# and
            ' #COMRIS#.
            Dim varCostante As String = "XBARFT_RequisitoValutativoCommiRigaNoValutazione"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim comNumVal As String
            Dim comTestoVal As String
            Dim comRisVal As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                comNumVal = comnum
                comTestoVal = comtesto
                comRisVal = comris

                varXML = varXML.Replace("#COMNUM#", ParagrafoXML(comNumVal))
                varXML = varXML.Replace("#COMTESTO#", ParagrafoXML(comTestoVal))
                varXML = varXML.Replace("#COMRIS#", ParagrafoXML(comRisVal))

                sb.Append(varXML)
            Else
                XBARFT_RequisitoValutativoCommiRigaNoValutazione = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_RequisitoValutativoCommiRigaNoValutazione = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Appends the template under XBARFT_RequisitoValutativoCoda unchanged, after whatever
    ''' requirement blocks the caller has already written into sb.
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoCoda() As String

        XBARFT_RequisitoValutativoCoda = ""

        Try
            Dim varCostante As String = "XBARFT_RequisitoValutativoCoda"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)
                sb.Append(varXML)
            Else
                XBARFT_RequisitoValutativoCoda = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_RequisitoValutativoCoda = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

#End Region

#Region "XBARFT_RequisitoValutativaValutazione"

    ''' <summary>
    ''' Appends the header of the evaluation table. The main title and three column headings are
    ''' chosen from statoStampa.staTipo before filling the template.
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoValutazioneTesta() As String

        XBARFT_RequisitoValutativoValutazioneTesta = ""

        With statoStampa

            Try
                Dim varCostante As String = "XBARFT_RequisitoValutativoValutazioneTesta"
                Dim varTabella As XModulo.VariabiliRow
                Dim varXML As String = ""

                Dim titvalutazione As String
                Dim titcolonnauno As String
                Dim titcolonnadue As String
                Dim titcolonnatre As String

                '*** Ricava i dati della costante richiesta dalla tabella delle costanti
                varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

                If Not varTabella Is Nothing Then
                    '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                    varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                    ' These blanks are what prints for any staTipo other than "AR" or "FT". No
                    ' Case matches, so the template is still appended, with empty headings, and no
                    ' error is returned.
                    titvalutazione = ""
                    titcolonnauno = ""
                    titcolonnadue = ""
                    titcolonnatre = ""

                    ' Both types share the main title "Valutazione Requisito"; only the three
                    ' column headings differ. For "AR" the third column is "Motivi di non
                    ' applicabilità", while for "FT" it is "Commento".
                    Select Case statoStampa.staTipo
                        Case "AR"
                            titvalutazione = "Valutazione Requisito"
                            titcolonnauno = "Natura delle non conformità"
                            titcolonnadue = "Elementi validi per la conformità"
                            titcolonnatre = "Motivi di non applicabilità"
                        Case "FT"
                            titvalutazione = "Valutazione Requisito"
                            titcolonnauno = "Zone ed elementi validi per la conformità"
                            titcolonnadue = "Misure di sicurezza adottate"
                            titcolonnatre = "Commento"
                    End Select

                    ' Every heading uses plain ParagrafoXML. The row cells filled by
                    ' XBARFT_RequisitoValutativoValutazioneRiga use the justified form instead.
                    varXML = varXML.Replace("#TITVALUTAZIONE#", ParagrafoXML(titvalutazione))
                    varXML = varXML.Replace("#TITCOLONNAUNO#", ParagrafoXML(titcolonnauno))
                    varXML = varXML.Replace("#TITCOLONNADUE#", ParagrafoXML(titcolonnadue))
                    varXML = varXML.Replace("#TITCOLONNATRE#", ParagrafoXML(titcolonnatre))

                    sb.Append(varXML)
                Else
                    XBARFT_RequisitoValutativoValutazioneTesta = "Si è verificato un errore interno durante il processo di stampa"
                End If

            Catch ex As Exception
                XBARFT_RequisitoValutativoValutazioneTesta = "Si è verificato un errore interno durante il processo di stampa"
            End Try

        End With

    End Function

    ''' <summary>
    ''' Appends one evaluation row: a clause number and three free-text columns. The caller must
    ''' pass the texts in the column order of the headings emitted for the same staTipo, since this
    ''' function does not check staTipo.
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoValutazioneRiga(ByVal comnum As String, ByVal testocolonnauno As String, ByVal testocolonnadue As String, ByVal testocolonnatre As String) As String

        XBARFT_RequisitoValutativoValutazioneRiga = ""

        Try
            Dim varCostante As String = "XBARFT_RequisitoValutativoValutazioneRiga"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim comNVal As String
            Dim testoColonnaUnoVal As String
            Dim testoColonnaDueVal As String
            Dim testoColonnaTreVal As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                comNVal = comnum
                testoColonnaUnoVal = testocolonnauno
                testoColonnaDueVal = testocolonnadue
                testoColonnaTreVal = testocolonnatre

                ' The number cell goes through ParagrafoXML while the three text cells use
                ' ParagrafoXMLGiustificato, so long descriptions are justified and the number is
                ' not.
                varXML = varXML.Replace("#COMN#", ParagrafoXML(comNVal))
                varXML = varXML.Replace("#TESTOCOLONNAUNO#", ParagrafoXMLGiustificato(testoColonnaUnoVal))
                varXML = varXML.Replace("#TESTOCOLONNADUE#", ParagrafoXMLGiustificato(testoColonnaDueVal))
                varXML = varXML.Replace("#TESTOCOLONNATRE#", ParagrafoXMLGiustificato(testoColonnaTreVal))

                sb.Append(varXML)
            Else
                XBARFT_RequisitoValutativoValutazioneRiga = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_RequisitoValutativoValutazioneRiga = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Appends the template under XBARFT_RequisitoValutativoValutazioneCoda unchanged. Calling it
    ''' before any rows still succeeds, because nothing here checks what sb already holds.
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoValutazioneCoda() As String

        XBARFT_RequisitoValutativoValutazioneCoda = ""

        Try
            Dim varCostante As String = "XBARFT_RequisitoValutativoValutazioneCoda"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)
                sb.Append(varXML)
            Else
                XBARFT_RequisitoValutativoValutazioneCoda = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_RequisitoValutativoValutazioneCoda = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

#End Region

#Region "XBARFT_RequisitoValutativoAllegati"
    ''' <summary>
    ''' Appends the attachments table heading, filling #TITALLEGATI# with the fixed title "Elenco
    ''' Allegati" whatever the report type is.
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoAllegatiTesta() As String

        XBARFT_RequisitoValutativoAllegatiTesta = ""

        Try
            Dim varCostante As String = "XBARFT_RequisitoValutativoAllegatiTesta"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim titallegati As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                titallegati = "Elenco Allegati"

                varXML = varXML.Replace("#TITALLEGATI#", ParagrafoXML(titallegati))

                sb.Append(varXML)
            Else
                XBARFT_RequisitoValutativoAllegatiTesta = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_RequisitoValutativoAllegatiTesta = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Appends one attachment row. comnum goes to #COMN#, allnum to #ALLNUM#, alldenominazione to
    ''' #ALLDENOMINAZIONE#, allident to #ALLIDENT# and allcollo to #ALLCOLLO#, all through
    ''' ParagrafoXML.
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoAllegatiRiga(ByVal comnum As String, ByVal allnum As String, ByVal alldenominazione As String, ByVal allident As String, ByVal allcollo As String) As String

        XBARFT_RequisitoValutativoAllegatiRiga = ""

        Try
            Dim varCostante As String = "XBARFT_RequisitoValutativoAllegatiRiga"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim comNVal As String
            Dim allNumVal As String
            Dim allDenominazioneVal As String
            Dim allIdentVal As String
            Dim allColloVal As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                comNVal = comnum
                allNumVal = allnum
                allDenominazioneVal = alldenominazione
                allIdentVal = allident
                allColloVal = allcollo

                ' #COMN# is the same placeholder name used by the evaluation and image row
                ' templates, so the clause number is inserted the same way in every row kind.
                varXML = varXML.Replace("#COMN#", ParagrafoXML(comNVal))
                varXML = varXML.Replace("#ALLNUM#", ParagrafoXML(allNumVal))
                varXML = varXML.Replace("#ALLDENOMINAZIONE#", ParagrafoXML(allDenominazioneVal))
                varXML = varXML.Replace("#ALLIDENT#", ParagrafoXML(allIdentVal))
                varXML = varXML.Replace("#ALLCOLLO#", ParagrafoXML(allColloVal))

                sb.Append(varXML)
            Else
                XBARFT_RequisitoValutativoAllegatiRiga = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_RequisitoValutativoAllegatiRiga = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Appends the template under XBARFT_RequisitoValutativoAllegatiCoda unchanged. The attachment
    ''' rows before it are whatever the caller appended since the matching heading.
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoAllegatiCoda() As String

        XBARFT_RequisitoValutativoAllegatiCoda = ""

        Try
            Dim varCostante As String = "XBARFT_RequisitoValutativoAllegatiCoda"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)
                sb.Append(varXML)
            Else
                XBARFT_RequisitoValutativoAllegatiCoda = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_RequisitoValutativoAllegatiCoda = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

#End Region

#Region "XBARFT_RequisitoValutativoImmagini"
    ''' <summary>
    ''' Appends the images section heading, filling #TITIMMAGINI# with the fixed title "Elenco
    ''' Immagini".
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoImmaginiTesta() As String

        XBARFT_RequisitoValutativoImmaginiTesta = ""

        Try
            Dim varCostante As String = "XBARFT_RequisitoValutativoImmaginiTesta"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim titimmagini As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                titimmagini = "Elenco Immagini"

                varXML = varXML.Replace("#TITIMMAGINI#", ParagrafoXML(titimmagini))

                sb.Append(varXML)
            Else
                XBARFT_RequisitoValutativoImmaginiTesta = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_RequisitoValutativoImmaginiTesta = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Appends one image row: the clause number, a justified caption, and the image markup produced
    ''' by ImmagineXML from fileimmagine.
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoImmaginiRiga(ByVal comnum As String, ByVal immdidascalia As String, ByVal fileimmagine As String) As String

        XBARFT_RequisitoValutativoImmaginiRiga = ""

        Try
            Dim varCostante As String = "XBARFT_RequisitoValutativoImmaginiRiga"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim comNVal As String
            Dim testoDidascaliaVal As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                comNVal = comnum
                testoDidascaliaVal = immdidascalia

                varXML = varXML.Replace("#COMN#", ParagrafoXML(comNVal))
                ' The caption is justified through ParagrafoXMLGiustificato while the number uses
                ' ParagrafoXML, matching the split used in the evaluation rows.
                varXML = varXML.Replace("#IMMDIDASCALIA#", ParagrafoXMLGiustificato(testoDidascaliaVal))

                ' ImmagineXML reports problems through errore instead of throwing. The message is
                ' only logged and the row is still appended, so a bad image never makes this
                ' function return an error.
                Dim errore As String = ""
                ' The empty first argument, the numbers 404 and 315 and "centrato" are the values
                ' this row passes. The header and cover pass their own, so changing them here
                ' affects only image rows.
                varXML = varXML.Replace("#IMMIMMAGINE#", ImmagineXML("", fileimmagine, 404, 315, "centrato", errore))
                If errore <> "" Then
                    ScriviLog(errore)
                End If

                sb.Append(varXML)
            Else
                XBARFT_RequisitoValutativoImmaginiRiga = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_RequisitoValutativoImmaginiRiga = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Appends the template under XBARFT_RequisitoValutativoImmaginiCoda unchanged, closing
    ''' whatever image rows were appended since the heading.
    ''' </summary>
    Private Function XBARFT_RequisitoValutativoImmaginiCoda() As String

        XBARFT_RequisitoValutativoImmaginiCoda = ""

        Try
            Dim varCostante As String = "XBARFT_RequisitoValutativoImmaginiCoda"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)
                sb.Append(varXML)
            Else
                XBARFT_RequisitoValutativoImmaginiCoda = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_RequisitoValutativoImmaginiCoda = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

#End Region

#Region "XBARFT_Intestazione"

    ''' <summary>
    ''' Appends the page header. The fixed labels "Doc. Numero", "Data:", "Revisione:" and "Pagina:"
    ''' fill #INTNUM#, #INTDATA#, #INTREV# and #INTPAG#. The value tokens ending in an underscore
    ''' take their data from the IntestazioniRow.
    ''' </summary>
    Private Function XBARFT_Intestazione_NoImmagine(ByRef dr As XSalvataggio.IntestazioniRow) As String

        XBARFT_Intestazione_NoImmagine = ""

        Try
            Dim varCostante As String = "XBARFT_Intestazione_NoImmagine"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim qIAzienda As String
            Dim qINum As String
            Dim qINum_ As String
            Dim qIData As String
            Dim qIData_ As String
            Dim qIRev As String
            Dim qIRev_ As String
            Dim qIPag As String
            Dim qITipo As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                ' These defaults apply when dr is Nothing: the labels still print, and the
                ' company, number, date and revision values are empty strings.
                qIAzienda = ""
                qINum = "Doc. Numero"
                qINum_ = ""
                qIData = "Data:"
                qIData_ = ""
                qIPag = "Pagina:"
                qIRev = "Revisione:"
                qIRev_ = ""

                ' The type description comes from statoStampa, not from dr, so it is filled even
                ' when no header row is given.
                qITipo = statoStampa.staTipoDescrizione

                If Not dr Is Nothing Then
                    qIAzienda = dr.intAzienda
                    qIData_ = dr.intData
                    qINum_ = dr.intDocumentoNumero
                    qIRev_ = dr.intRevisioneNumero
                End If

                ' #INTNUM# is not a substring of #INTNUM_# because the character after INTNUM
                ' differs, so replacing the label first cannot consume the value token. The same
                ' holds for the DATA and REV pairs.
                varXML = varXML.Replace("#INTAZIENDA#", ParagrafoXML(qIAzienda))
                varXML = varXML.Replace("#INTTIPO#", ParagrafoXML(qITipo))
                varXML = varXML.Replace("#INTNUM#", ParagrafoXML(qINum))
                varXML = varXML.Replace("#INTNUM_#", ParagrafoXML(qINum_))
                varXML = varXML.Replace("#INTDATA#", ParagrafoXML(qIData))
                varXML = varXML.Replace("#INTDATA_#", ParagrafoXML(qIData_))
                varXML = varXML.Replace("#INTREV#", ParagrafoXML(qIRev))
                varXML = varXML.Replace("#INTREV_#", ParagrafoXML(qIRev_))
                ' Only the "Pagina:" label is substituted; no page value is supplied by this
                ' function.
                varXML = varXML.Replace("#INTPAG#", ParagrafoXML(qIPag))

                sb.Append(varXML)
            Else
                XBARFT_Intestazione_NoImmagine = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_Intestazione_NoImmagine = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Builds the same header as XBARFT_Intestazione_NoImmagine, except that #INTAZIENDA# is filled
    ''' by ImmagineXML, which receives the company name together with the image file, instead of by
    ''' ParagrafoXML.
    ''' </summary>
    Private Function XBARFT_Intestazione_Immagine(ByRef dr As XSalvataggio.IntestazioniRow, ByVal fileimmagine As String) As String

        XBARFT_Intestazione_Immagine = ""

        Try
            Dim varCostante As String = "XBARFT_Intestazione_Immagine"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim qIAzi As String
            Dim qINum As String
            Dim qINum_ As String
            Dim qIData As String
            Dim qIData_ As String
            Dim qIRev As String
            Dim qIRev_ As String
            Dim qIPag As String
            Dim qITipo As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                ' The defaults match the text-only header, so with dr set to Nothing ImmagineXML
                ' receives an empty company string alongside the file.
                qIAzi = ""
                qINum = "Doc. Numero"
                qINum_ = ""
                qIData = "Data:"
                qIData_ = ""
                qIPag = "Pagina:"
                qIRev = "Revisione:"
                qIRev_ = ""

                qITipo = statoStampa.staTipoDescrizione

                If Not dr Is Nothing Then
                    qIAzi = dr.intAzienda
                    qIData_ = dr.intData
                    qINum_ = dr.intDocumentoNumero
                    qIRev_ = dr.intRevisioneNumero
                End If

                varXML = varXML.Replace("#INTTIPO#", ParagrafoXML(qITipo))
                varXML = varXML.Replace("#INTNUM#", ParagrafoXML(qINum))
                varXML = varXML.Replace("#INTNUM_#", ParagrafoXML(qINum_))
                varXML = varXML.Replace("#INTDATA#", ParagrafoXML(qIData))
                varXML = varXML.Replace("#INTDATA_#", ParagrafoXML(qIData_))
                varXML = varXML.Replace("#INTREV#", ParagrafoXML(qIRev))
                varXML = varXML.Replace("#INTREV_#", ParagrafoXML(qIRev_))
                varXML = varXML.Replace("#INTPAG#", ParagrafoXML(qIPag))

                Dim errore As String = ""
                ' The company slot is replaced last, with the fixed arguments 75 and 150. An
                ' ImmagineXML error is logged and the header is still appended with whatever
                ' markup was returned.
                varXML = varXML.Replace("#INTAZIENDA#", ImmagineXML(qIAzi, fileimmagine, 75, 150, "centrato", errore))
                If errore <> "" Then
                    ScriviLog(errore)
                End If

                sb.Append(varXML)
            Else
                XBARFT_Intestazione_Immagine = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBARFT_Intestazione_Immagine = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function
#End Region

#Region "XBTD Testa / Coda"

    ''' <summary>
    ''' Appends the template under XBTD_Testa with no substitutions. Together with XBTD_Coda it
    ''' brackets the XBTD blocks that callers place between them in sb.
    ''' </summary>
    Private Function XBTD_Testa() As String

        XBTD_Testa = ""

        Try
            Dim varCostante As String = "XBTD_Testa"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perché non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)
                sb.Append(varXML)
            Else
                XBTD_Testa = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBTD_Testa = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Appends the template under XBTD_Coda unchanged. Its place in the output depends only on
    ''' being called after the blocks it should follow.
    ''' </summary>
    Private Function XBTD_Coda() As String

        XBTD_Coda = ""

        Try
            Dim varCostante As String = "XBTD_Coda"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)
                sb.Append(varXML)
            Else
                XBTD_Coda = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBTD_Coda = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

#End Region

#Region "XBTD Copertina"

    ''' <summary>
    ''' Appends the cover without a picture. #COPTIPO# takes the type description from statoStampa,
    ''' #COPIMPIANTO# takes copTitolo and #COPCOSTRUTTORE# takes copAzienda. When dr is Nothing the
    ''' last two are empty.
    ''' </summary>
    Private Function XBTD_Copertina_NoImmagine(ByRef dr As XSalvataggio.CopertineRow) As String

        XBTD_Copertina_NoImmagine = ""

        Try
            Dim varCostante As String = "XBTD_Copertina_NoImmagine"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim qCTitolo As String
            Dim qCAzienda As String
            Dim qCTipo As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                qCTipo = statoStampa.staTipoDescrizione
                qCTitolo = ""
                qCAzienda = ""

                If Not dr Is Nothing Then
                    qCTitolo = dr.copTitolo
                    qCAzienda = dr.copAzienda
                End If

                varXML = varXML.Replace("#COPTIPO#", ParagrafoXML(qCTipo))
                varXML = varXML.Replace("#COPIMPIANTO#", ParagrafoXML(qCTitolo))
                varXML = varXML.Replace("#COPCOSTRUTTORE#", ParagrafoXML(qCAzienda))
                ' The image slot is replaced with an empty string rather than left in place, so
                ' the literal token never reaches the output even if this template includes it.
                varXML = varXML.Replace("#COPIMMAGINE#", "")

                sb.Append(varXML)
            Else
                XBTD_Copertina_NoImmagine = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBTD_Copertina_NoImmagine = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

    ''' <summary>
    ''' Builds the same cover as XBTD_Copertina_NoImmagine, but fills #COPIMMAGINE# with image
    ''' markup from fileimmagine. The text placeholders are filled first, with the same field
    ''' mapping.
    ''' </summary>
    Private Function XBTD_Copertina_Immagine(ByRef dr As XSalvataggio.CopertineRow, ByVal fileimmagine As String) As String

        XBTD_Copertina_Immagine = ""

        Try
            Dim varCostante As String = "XBTD_Copertina_Immagine"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            Dim qCTitolo As String
            Dim qCAzi As String
            Dim qCTipo As String

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)


            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perchè non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)

                qCTipo = statoStampa.staTipoDescrizione
                qCTitolo = ""
                qCAzi = ""

                If Not dr Is Nothing Then
                    qCTitolo = dr.copTitolo
                    qCAzi = dr.copAzienda
                End If

                varXML = varXML.Replace("#COPTIPO#", ParagrafoXML(qCTipo))
                varXML = varXML.Replace("#COPIMPIANTO#", ParagrafoXML(qCTitolo))
                varXML = varXML.Replace("#COPCOSTRUTTORE#", ParagrafoXML(qCAzi))

                Dim errore As String = ""
                ' The cover image passes an empty first argument and the fixed values 600 and 641.
                ' Unlike the header variant, no company text reaches ImmagineXML.
                varXML = varXML.Replace("#COPIMMAGINE#", ImmagineXML("", fileimmagine, 600, 641, "centrato", errore))
                ' A non-empty errore is only logged; the cover is appended anyway and the return
                ' stays empty.
                If errore <> "" Then
                    ScriviLog(errore)
                End If

                sb.Append(varXML)
            Else
                XBTD_Copertina_Immagine = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBTD_Copertina_Immagine = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

#End Region

#Region "XBTD Tabella Riepilogo"

    ''' <summary>
    ''' Appends the template under XBTD_TabellaRiepilogoTesta unchanged. The summary rows that
    ''' follow must be appended by other calls on the same sb.
    ''' </summary>
    Private Function XBTD_TabellaRiepilogoTesta() As String

        XBTD_TabellaRiepilogoTesta = ""

        Try
            Dim varCostante As String = "XBTD_TabellaRiepilogoTesta"
            Dim varTabella As XModulo.VariabiliRow
            Dim varXML As String = ""

            '*** Ricava i dati della costante richiesta dalla tabella delle costanti
            varTabella = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(varCostante)

            If Not varTabella Is Nothing Then
                '*** Il testo in XML " é perfettamente leggibile, lo tolgo solo perché non l'elaboratore XML non lo riconoscerebbe
                varXML = PuliziaImpostazioneXML(varTabella.varValore, statoStampa.staFontStampa)
                sb.Append(varXML)
            Else
                XBTD_TabellaRiepilogoTesta = "Si è verificato un errore interno durante il processo di stampa"
            End If

        Catch ex As Exception
            XBTD_TabellaRiepilogoTesta = "Si è verificato un errore interno durante il processo di stampa"
        End Try

    End Function

#End Region

#End Region

End Class
