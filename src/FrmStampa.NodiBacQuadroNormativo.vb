' Renders the revision, compiled-section, applicability-summary and regulatory-framework parts of
' a print by appending filled XML templates to the form's shared builder sb. Each function looks
' up a template in the module's Variabili table under a key equal to its own name. It cleans the
' template with PuliziaImpostazioneXML for the current print font, replaces #TOKEN# placeholders
' with values wrapped by ParagrafoXML or ParagrafoXMLGiustificato, and appends it. All of them
' write into one sb, so call order is output order: a Testa, then its rows, then its Coda. Success
' returns an empty string. A missing template or an exception returns an Italian error message and
' appends nothing.
Imports System.Text
Imports Infragistics.Win.UltraWinGrid


Partial Public Class FrmStampa
    Inherits System.Windows.Forms.Form

#Region "Area Dichiarazioni"

#End Region

#Region "Funzioni e Procedure Varie"

    ''' <summary>
    ''' Appends one revision row. The number, date, notes and the preparer, verifier and approver
    ''' names go into the #N#, #DR#, #NOTEREV#, #PRREV#, #VREV# and #AREV# tokens. Only the notes go
    ''' through ParagrafoXMLGiustificato; the other five fields use ParagrafoXML.
    ''' </summary>
    Private Function XBAC_RevisioniRighe(ByRef dr As XSalvataggio.RevisioniRow, ByVal numero As Integer) As String
        ' Stays empty unless a failure path below sets the error message, so an empty return value
        ' signals success.
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_RevisioniRighe"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            ' FindByvarVariabile looks the entry up by its key in the typed table and yields
            ' Nothing when no entry is named XBAC_RevisioniRighe, which sends control to the Else
            ' branch.
            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                ' The fields default to empty strings, so a Nothing row still yields a complete
                ' fragment with every placeholder replaced instead of leaving raw #TOKEN# text in
                ' the output.
                Dim tmpData As String = ""
                Dim tmpNumero As String = ""
                Dim tmpNote As String = ""
                Dim tmpPre As String = ""
                Dim tmpVer As String = ""
                Dim tmpApp As String = ""

                ' Each field is read into a String. If reading one throws, the Catch below returns
                ' the error message and the partly filled template is discarded.
                If Not dr Is Nothing Then
                    tmpNumero = dr.revNumero
                    tmpData = dr.revData
                    tmpNote = dr.revNote
                    tmpPre = dr.revPreparato
                    tmpVer = dr.revVerificato
                    tmpApp = dr.revApprovato

                End If

                ' The replacements run one after another on the growing string, so if a value
                ' inserted here contained a later token such as #DR#, that text would be replaced
                ' as well. String.Replace also replaces every occurrence, so a token repeated in
                ' the template is filled each time it appears.
                tmpRiga = tmpRiga.Replace("#N#", ClassMain.ParagrafoXML(tmpNumero))
                tmpRiga = tmpRiga.Replace("#DR#", ClassMain.ParagrafoXML(tmpData))
                tmpRiga = tmpRiga.Replace("#NOTEREV#", ClassMain.ParagrafoXMLGiustificato(tmpNote))

                tmpRiga = tmpRiga.Replace("#PRREV#", ClassMain.ParagrafoXML(tmpPre))
                tmpRiga = tmpRiga.Replace("#VREV#", ClassMain.ParagrafoXML(tmpVer))
                tmpRiga = tmpRiga.Replace("#AREV#", ClassMain.ParagrafoXML(tmpApp))

                ' Appending is the final step, so every failure path above leaves sb untouched.
                sb.Append(tmpRiga)
            Else
                ' A missing template is reported with the same message as an exception, so the
                ' caller cannot tell the two apart from the return value.
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            ' Any exception, whether from the template cleanup, a field read or a wrapper call, is
            ' caught here and turned into the same message; the exception object itself is not
            ' used.
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        ' The error is reported only through this return value; nothing is thrown to the caller.
        Return strRitorno
    End Function

    ''' <summary>
    ''' Appends the closing template of the revision table, changed only by the font cleanup. It has
    ''' no placeholders, so it fails only on a missing Variabili entry or an exception during
    ''' cleanup.
    ''' </summary>
    Private Function XBAC_RevisioniCoda() As String

        Dim strRitorno As String = ""
        Try
            Dim tmpString As String = "XBAC_RevisioniCoda"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends a compiled-section heading. It fills #SEZNUMA# with the section number and
    ''' #SEZTITOLOA# with the title as separate plain paragraphs, unlike the summary, requirement
    ''' and paragraph functions below, which join the two into one string.
    ''' </summary>
    Private Function XBAC_SezioneCompilativa(ByVal num As String, ByVal titolo As String) As String

        Dim strRitorno As String = ""
        Try
            Dim tmpString As String = "XBAC_SezioneCompilativa"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                Dim numA As String = num
                Dim titoloA As String = titolo

                ' Both values are wrapped on their own, so an empty number still produces a
                ' separate paragraph for the #SEZNUMA# token.
                tmpRiga = tmpRiga.Replace("#SEZNUMA#", ClassMain.ParagrafoXML(numA))
                tmpRiga = tmpRiga.Replace("#SEZTITOLOA#", ClassMain.ParagrafoXML(titoloA))

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends the head of the compiled-chapter summary, with #CAPITOLOCOMP# carrying the chapter
    ''' number and title joined by a single space.
    ''' </summary>
    Private Function XBAC_SommarioCapitoloCompilativoTesta(ByVal num As String, ByVal titolo As String) As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_SommarioCapitoloCompilativoTesta"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                ' Example: num "4" and titolo "Impianti" give "4 Impianti"; an empty num still
                ' keeps the separator and gives " Impianti".
                Dim intTesto As String = num & " " & titolo

                tmpRiga = tmpRiga.Replace("#CAPITOLOCOMP#", ClassMain.ParagrafoXML(intTesto))

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends one entry of the compiled-chapter summary. It uses the same number-space-title join
    ''' as the head, but its own template and the #REQCOMPSOM# token.
    ''' </summary>
    Private Function XBAC_SommarioCapitoloCompilativoRiga(ByVal num As String, ByVal titolo As String) As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_SommarioCapitoloCompilativoRiga"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                ' The join happens before wrapping, so number and title end up in a single
                ' paragraph rather than two.
                Dim intTesto As String = num & " " & titolo

                tmpRiga = tmpRiga.Replace("#REQCOMPSOM#", ClassMain.ParagrafoXML(intTesto))

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Closes the compiled-chapter summary opened by XBAC_SommarioCapitoloCompilativoTesta; the
    ''' template is appended after the font cleanup only.
    ''' </summary>
    Private Function XBAC_SommarioCapitoloCompilativoCoda() As String

        Dim strRitorno As String = ""
        Try
            Dim tmpString As String = "XBAC_SommarioCapitoloCompilativoCoda"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends a compiled requirement heading. num and titolo are joined with one space, so "2.3"
    ''' and "Accessi" print as "2.3 Accessi" in the #REQCOMP# token.
    ''' </summary>
    Private Function XBAC_RequisitoCompilativo(ByVal num As String, ByVal titolo As String) As String

        Dim strRitorno As String = ""
        Try
            Dim tmpString As String = "XBAC_RequisitoCompilativo"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                ' A Nothing argument concatenates as an empty string in Visual Basic, so a missing
                ' title gives "2.3 " with a trailing space.
                Dim intTesto As String = num & " " & titolo

                tmpRiga = tmpRiga.Replace("#REQCOMP#", ClassMain.ParagrafoXML(intTesto))

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends a paragraph heading inside a compiled section. It uses the same number-space-title
    ''' join as the requirement heading, but its own template and the #PARAGRAFO# token.
    ''' </summary>
    Private Function XBAC_ParagrafoCompilativo(ByVal num As String, ByVal titolo As String) As String

        Dim strRitorno As String = ""
        Try
            Dim tmpString As String = "XBAC_ParagrafoCompilativo"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                Dim intTesto As String = num & " " & titolo

                tmpRiga = tmpRiga.Replace("#PARAGRAFO#", ClassMain.ParagrafoXML(intTesto))

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends one description/value pair of a compiled section. The description goes into
    ''' #ELECOMP# as a plain paragraph and the value into #ELECOMP_# as a justified one.
    ''' </summary>
    Private Function XBAC_ElementoCompilativo(ByVal elementoDescrizione As String, ByVal elementoValore As String) As String

        Dim strRitorno As String = ""
        Try
            Dim tmpString As String = "XBAC_ElementoCompilativo"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then


                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)


                Dim intDesc As String = elementoDescrizione
                Dim intVal As String = elementoValore

                ' #ELECOMP# is not a substring of #ELECOMP_#, so replacing it first leaves the
                ' value token intact; renaming either token needs the same check.
                tmpRiga = tmpRiga.Replace("#ELECOMP#", ClassMain.ParagrafoXML(intDesc))
                tmpRiga = tmpRiga.Replace("#ELECOMP_#", ClassMain.ParagrafoXMLGiustificato(intVal))

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends the opening template of the applicability summary table; it has no placeholders and
    ''' only the font cleanup is applied.
    ''' </summary>
    Private Function XBAC_SintesiApplicabilitaTesta() As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_SintesiApplicabilitaTesta"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends one applicability row. #SAR# receives the item number, #SADESCRIZIONE# its title and
    ''' #SARIS# the result text, each as a plain paragraph. Unlike the compiled headings, number and
    ''' title stay in separate tokens.
    ''' </summary>
    Private Function XBAC_SintesiApplicabilitaRiga(ByVal num As String, ByVal titolo As String, ByVal risultato As String) As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_SintesiApplicabilitaRiga"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)


                Dim numV As String = num
                Dim titoloV As String = titolo
                Dim risV As String = risultato

                ' The three replacements are independent, because none of the tokens contains
                ' another, so their order matters only if an inserted value contains one of the
                ' later tokens.
                tmpRiga = tmpRiga.Replace("#SAR#", ClassMain.ParagrafoXML(numV))
                tmpRiga = tmpRiga.Replace("#SADESCRIZIONE#", ClassMain.ParagrafoXML(titoloV))

                tmpRiga = tmpRiga.Replace("#SARIS#", ClassMain.ParagrafoXML(risV))

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Closes the applicability summary opened by XBAC_SintesiApplicabilitaTesta; it is appended as
    ''' a fixed template after the font cleanup.
    ''' </summary>
    Private Function XBAC_SintesiApplicabilitaCoda() As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_SintesiApplicabilitaCoda"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends the opening template of the regulatory framework. Whatever is appended to sb before
    ''' XBAC_QuadroNormativoCoda lands between this head and that tail.
    ''' </summary>
    Private Function XBAC_QuadroNormativoTesta() As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_QuadroNormativoTesta"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends the fixed opening template of the directives table inside the framework.
    ''' </summary>
    Private Function XBAC_DirettiveTesta() As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_DirettiveTesta"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends one directive row, putting the reference into #QNRIF# and the title into #QNTIT#,
    ''' both justified. A Nothing row fills both tokens with empty paragraphs.
    ''' </summary>
    Private Function XBAC_DirettiveRighe(ByRef dr As XSalvataggio.DirettiveRow, ByVal numero As Integer) As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_DirettiveRighe"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                Dim tmpNumero As String = ""
                Dim tmpNorme As String = ""

                ' Reading dirRiferimento and dirTitolo only when dr is set keeps a Nothing row
                ' from raising an exception.
                If Not dr Is Nothing Then
                    tmpNumero = dr.dirRiferimento
                    tmpNorme = dr.dirTitolo
                End If

                ' The provision and standard rows use the same #QNRIF# and #QNTIT# tokens. Each
                ' function loads its own template key, so the tokens only need to match within
                ' each template.
                tmpRiga = tmpRiga.Replace("#QNRIF#", ClassMain.ParagrafoXMLGiustificato(tmpNumero))
                tmpRiga = tmpRiga.Replace("#QNTIT#", ClassMain.ParagrafoXMLGiustificato(tmpNorme))

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Closes the directives table opened by XBAC_DirettiveTesta; it is a fixed template with no
    ''' tokens.
    ''' </summary>
    Private Function XBAC_DirettiveCoda() As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_DirettiveCoda"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends the fixed opening template of the provisions table.
    ''' </summary>
    Private Function XBAC_DisposizioniTesta() As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_DisposizioniTesta"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends one provision row from the disRiferimento and disTitolo fields, with the same tokens
    ''' and justified wrapping as the directive rows.
    ''' </summary>
    Private Function XBAC_DisposizioniRighe(ByRef dr As XSalvataggio.DisposizioniRow, ByVal numero As Integer) As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_DisposizioniRighe"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                Dim tmpNumero As String = ""
                Dim tmpNorme As String = ""

                If Not dr Is Nothing Then
                    tmpNumero = dr.disRiferimento
                    tmpNorme = dr.disTitolo
                End If

                tmpRiga = tmpRiga.Replace("#QNRIF#", ClassMain.ParagrafoXMLGiustificato(tmpNumero))
                tmpRiga = tmpRiga.Replace("#QNTIT#", ClassMain.ParagrafoXMLGiustificato(tmpNorme))

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Closes the provisions table opened by XBAC_DisposizioniTesta.
    ''' </summary>
    Private Function XBAC_DisposizioniCoda() As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_DisposizioniCoda"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends the fixed opening template of the standards table.
    ''' </summary>
    Private Function XBAC_NormeTesta() As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_NormeTesta"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends one standard row. Besides the reference and title, it fills #QNTIP# with the norTipo
    ''' field, so its template carries one more token than the directive and provision rows.
    ''' </summary>
    Private Function XBAC_NormeRighe(ByRef dr As XSalvataggio.NormeRow, ByVal numero As Integer) As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_NormeRighe"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                Dim tmpNumero As String = ""
                Dim tmpNorme As String = ""
                Dim tmpTipo As String = ""

                If Not dr Is Nothing Then
                    tmpNumero = dr.norRiferimento
                    tmpNorme = dr.norTitolo
                    tmpTipo = dr.norTipo
                End If

                tmpRiga = tmpRiga.Replace("#QNRIF#", ClassMain.ParagrafoXMLGiustificato(tmpNumero))
                tmpRiga = tmpRiga.Replace("#QNTIT#", ClassMain.ParagrafoXMLGiustificato(tmpNorme))
                ' If the template has no #QNTIP# token, this Replace leaves the string unchanged
                ' and the type is simply not printed.
                tmpRiga = tmpRiga.Replace("#QNTIP#", ClassMain.ParagrafoXMLGiustificato(tmpTipo))

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Closes the standards table opened by XBAC_NormeTesta.
    ''' </summary>
    Private Function XBAC_NormeCoda() As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_NormeCoda"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

    ''' <summary>
    ''' Appends the closing template that ends the block opened by XBAC_QuadroNormativoTesta;
    ''' anything appended to sb after it falls outside the regulatory framework.
    ''' </summary>
    Private Function XBAC_QuadroNormativoCoda() As String
        Dim strRitorno As String = ""
        Try

            Dim tmpString As String = "XBAC_QuadroNormativoCoda"
            Dim varData As XModulo.VariabiliRow
            Dim tmpRiga As String = ""

            varData = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(tmpString)

            If Not varData Is Nothing Then

                'Pulizia dell'impostazione XML
                tmpRiga = ClassMain.PuliziaImpostazioneXML(varData.varValore, statoStampa.staFontStampa)

                sb.Append(tmpRiga)
            Else
                strRitorno = "Si è verificato un errore interno durante il processo di stampa"

            End If
        Catch ex As Exception
            strRitorno = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return strRitorno

    End Function

#End Region

End Class
