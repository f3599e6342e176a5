' Builds the print document piece by piece from XML fragment templates stored in the Variabili
' table of dlModulo.dsModulo, each looked up under the name of the function that uses it. Every
' function finds its template, normalizes it with PuliziaImpostazioneXML for the current print
' font in statoStampa, replaces #...# placeholders with values wrapped by ParagrafoXML or
' ParagrafoXMLGiustificato, and appends the result to the shared buffer sb. Fragments only
' accumulate, so the order of calls is the order of the output. Each function returns an empty
' string on success and a generic error message otherwise.
Partial Public Class FrmStampa
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Private functions "
    ''' <summary>
    ''' Appends the document's opening fragment with no substitutions. It returns an empty string
    ''' once the fragment is appended, and the generic error text when the template row is missing
    ''' or anything throws, so callers must test for a non-empty result.
    ''' </summary>
    Private Function XBARFT_Testa() As String
        ' Empty means success. Every failure path overwrites it with the same message, so a caller
        ' cannot tell a missing template from an exception.
        Dim Risultato As String = ""
        Try
            ' The lookup key is the function's own name, so renaming the template row in Variabili
            ' without changing this literal makes every call fail.
            Dim nomeVariabile As String = "XBARFT_Testa"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            ' FindByvarVariabile is the typed primary-key lookup and yields Nothing rather than
            ' throwing when no row has this key; the next test handles that case.
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                ' Template text always passes through PuliziaImpostazioneXML with the font chosen
                ' for this print job before use, so all fragments carry the same font setting.
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                ' sb is shared by all these functions. Appending here puts the opening fragment
                ' before whatever later calls add.
                sb.Append(contenuto)
            Else
                ' With the template missing, nothing is appended and the caller receives the
                ' message instead.
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            ' The exception detail is discarded; only the generic message is returned.
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Appends the document's closing fragment. It takes no data, and it ends up last only if it is
    ''' called after every body fragment.
    ''' </summary>
    Private Function XBARFT_Coda() As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_Coda"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Appends the cover used when there is no picture: the print type description plus the row's
    ''' title and company, with the image marker blanked. A Nothing row still produces a cover, with
    ''' an empty title and company.
    ''' </summary>
    Private Function XBARFT_Copertina_NoImmagine(ByRef dr As XSalvataggio.CopertineRow) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_Copertina_NoImmagine"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                ' The type text comes from the print state rather than from the row, so it is
                ' filled even when dr is Nothing.
                Dim tipo As String = statoStampa.staTipoDescrizione
                Dim imp As String = ""
                Dim cost As String = ""
                ' With a Nothing row, imp and cost stay empty and their placeholders are filled
                ' with empty paragraphs rather than left as raw markers in the output.
                If Not dr Is Nothing Then
                    imp = dr.copTitolo
                    cost = dr.copAzienda
                End If
                ' String.Replace substitutes every occurrence of the marker and leaves the text
                ' unchanged if the template lacks it, so a template may repeat or omit any
                ' placeholder.
                contenuto = contenuto.Replace("#COPTIPO#", ParagrafoXML(tipo))
                contenuto = contenuto.Replace("#COPIMPIANTO#", ParagrafoXML(imp))
                contenuto = contenuto.Replace("#COPCOSTRUTTORE#", ParagrafoXML(cost))
                ' The image marker is replaced with nothing, so the literal #COPIMMAGINE# never
                ' reaches the printed output in this variant.
                contenuto = contenuto.Replace("#COPIMMAGINE#", "")
                sb.Append(contenuto)

            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Builds the same cover as the no-image variant but fills #COPIMMAGINE# with markup for the
    ''' picture in fileimmagine, obtained from ImmagineXML. An image problem is logged and does not
    ''' stop the cover from being appended.
    ''' </summary>
    Private Function XBARFT_Copertina_Immagine(ByRef dr As XSalvataggio.CopertineRow, ByVal fileimmagine As String) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_Copertina_Immagine"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim tipo As String = statoStampa.staTipoDescrizione
                Dim imp As String = ""
                Dim cost As String = ""
                If Not dr Is Nothing Then
                    imp = dr.copTitolo
                    cost = dr.copAzienda
                End If
                contenuto = contenuto.Replace("#COPTIPO#", ParagrafoXML(tipo))
                contenuto = contenuto.Replace("#COPIMPIANTO#", ParagrafoXML(imp))
                contenuto = contenuto.Replace("#COPCOSTRUTTORE#", ParagrafoXML(cost))
                ' Errore is checked after the ImmagineXML call. It starts empty, so any text found
                ' there came from that call.
                Dim Errore As String = ""
                ' The returned markup replaces the marker whatever Errore holds afterwards. The
                ' size and alignment arguments are the same for every cover.
                contenuto = contenuto.Replace("#COPIMMAGINE#", ImmagineXML("", fileimmagine, 600, 641, "centrato", Errore))
                ' An image error is only logged: the cover is still appended and the function
                ' still returns an empty string, so the caller sees success.
                If Errore <> "" Then
                    ScriviLog(Errore)
                End If
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Appends the fixed header fragment for revisions. Entries from XBARFT_RevisioniRighe and the
    ''' closing XBARFT_RevisioniCoda appear after it only if they are called after it, because sb
    ''' keeps call order.
    ''' </summary>
    Private Function XBARFT_RevisioniTesta() As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_RevisioniTesta"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Appends one revision entry from dr: its number, date, notes and three sign-off names. Each
    ''' call adds exactly one entry, so entries print in the order the caller passes them.
    ''' </summary>
    Private Function XBARFT_RevisioniRighe(ByRef dr As XSalvataggio.RevisioniRow, ByVal numero As Integer) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_RevisioniRighe"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim num As String = ""
                Dim dat As String = ""
                ' Not is a reserved word in Visual Basic, so this local can use it as a name only
                ' inside square brackets.
                Dim [not] As String = ""
                Dim pre As String = ""
                Dim ver As String = ""
                Dim app As String = ""
                ' With dr Nothing all six values stay empty, and an entry with blank cells is
                ' still appended.
                If Not dr Is Nothing Then
                    num = dr.revNumero
                    dat = dr.revData
                    [not] = dr.revNote
                    pre = dr.revPreparato
                    ver = dr.revVerificato
                    app = dr.revApprovato
                End If
                contenuto = contenuto.Replace("#N#", ParagrafoXML(num))
                contenuto = contenuto.Replace("#DR#", ParagrafoXML(dat))
                ' Only the notes use the justified paragraph builder; the other five fields use
                ' the plain one, so changing one field's alignment means changing only its call.
                contenuto = contenuto.Replace("#NOTEREV#", ParagrafoXMLGiustificato([not]))
                contenuto = contenuto.Replace("#PRREV#", ParagrafoXML(pre))
                contenuto = contenuto.Replace("#VREV#", ParagrafoXML(ver))
                contenuto = contenuto.Replace("#AREV#", ParagrafoXML(app))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Closes the revisions block opened by XBARFT_RevisioniTesta by adding fixed text only.
    ''' </summary>
    Private Function XBARFT_RevisioniCoda() As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_RevisioniCoda"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Appends a heading for a compilative section, with the number and title in separate
    ''' placeholders. The A suffix keeps these markers distinct from the B markers of
    ''' XBARFT_SezioneValutativa, so a template cannot be moved between the two without renaming its
    ''' markers.
    ''' </summary>
    Private Function XBARFT_SezioneCompilativa(ByVal num As String, ByVal titolo As String) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SezioneCompilativa"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim n As String = num
                Dim t As String = titolo
                ' Number and title are inserted exactly as given, with no trimming or formatting.
                contenuto = contenuto.Replace("#SEZNUMA#", ParagrafoXML(n))
                contenuto = contenuto.Replace("#SEZTITOLOA#", ParagrafoXML(t))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Valutative counterpart of XBARFT_SezioneCompilativa. It reads its own template and fills
    ''' #SEZNUMB# and #SEZTITOLOB#, keeping number and title in separate placeholders.
    ''' </summary>
    Private Function XBARFT_SezioneValutativa(ByVal num As String, ByVal titolo As String) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SezioneValutativa"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim n As String = num
                Dim t As String = titolo
                contenuto = contenuto.Replace("#SEZNUMB#", ParagrafoXML(n))
                contenuto = contenuto.Replace("#SEZTITOLOB#", ParagrafoXML(t))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Starts the summary block for a compilative chapter, putting number and title together in a
    ''' single placeholder.
    ''' </summary>
    Private Function XBARFT_SommarioCapitoloCompilativoTesta(ByVal num As String, ByVal titolo As String) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SommarioCapitoloCompilativoTesta"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                ' Number and title are joined with one space. For example, num "3" and titolo
                ' "Requisiti generali" give "3 Requisiti generali". With both empty, the text is a
                ' single space rather than an empty string.
                Dim t As String = num & " " & titolo
                contenuto = contenuto.Replace("#CAPITOLOCOMP#", ParagrafoXML(t))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Adds one summary line for a compilative chapter. It must be called between
    ''' XBARFT_SommarioCapitoloCompilativoTesta and XBARFT_SommarioCapitoloCompilativoCoda for the
    ''' line to fall inside that block in sb.
    ''' </summary>
    Private Function XBARFT_SommarioCapitoloCompilativoRiga(ByVal num As String, ByVal titolo As String) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SommarioCapitoloCompilativoRiga"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                ' Joined the same way as the chapter head: for example, "3.2" and "Accessi" become
                ' "3.2 Accessi".
                Dim t As String = num & " " & titolo
                contenuto = contenuto.Replace("#REQCOMPSOM#", ParagrafoXML(t))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Closes a compilative chapter summary block with fixed text.
    ''' </summary>
    Private Function XBARFT_SommarioCapitoloCompilativoCoda() As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SommarioCapitoloCompilativoCoda"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Starts the summary of the valutative section, with number and title joined into #SEZVAL#.
    ''' </summary>
    Private Function XBARFT_SommarioSezioneValutativaTesta(ByVal num As String, ByVal titolo As String) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SommarioSezioneValutativaTesta"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim t As String = num & " " & titolo
                contenuto = contenuto.Replace("#SEZVAL#", ParagrafoXML(t))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Adds one summary line for the valutative section, filling #CAPVALSOM# with the joined number
    ''' and title.
    ''' </summary>
    Private Function XBARFT_SommarioSezioneValutativaRiga(ByVal num As String, ByVal titolo As String) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SommarioSezioneValutativaRiga"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim t As String = num & " " & titolo
                contenuto = contenuto.Replace("#CAPVALSOM#", ParagrafoXML(t))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Closes the valutative section summary. As with the other tail fragments, calling it too
    ''' early would place later lines after the close.
    ''' </summary>
    Private Function XBARFT_SommarioSezioneValutativaCoda() As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SommarioSezioneValutativaCoda"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Starts a valutative chapter inside the summary by filling #CAPVAL#. Its requirement lines
    ''' come from XBARFT_SommarioCapitoloValutativoRiga, and XBARFT_SommarioCapitoloValutativoCoda
    ''' closes it.
    ''' </summary>
    Private Function XBARFT_SommarioCapitoloValutativoTesta(ByVal num As String, ByVal titolo As String) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SommarioCapitoloValutativoTesta"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim t As String = num & " " & titolo
                contenuto = contenuto.Replace("#CAPVAL#", ParagrafoXML(t))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Adds one requirement line of a valutative chapter summary, with number and title joined in
    ''' #REQVALSOM#.
    ''' </summary>
    Private Function XBARFT_SommarioCapitoloValutativoRiga(ByVal num As String, ByVal titolo As String) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SommarioCapitoloValutativoRiga"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim t As String = num & " " & titolo
                contenuto = contenuto.Replace("#REQVALSOM#", ParagrafoXML(t))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Closes a valutative chapter summary block by adding fixed text only.
    ''' </summary>
    Private Function XBARFT_SommarioCapitoloValutativoCoda() As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SommarioCapitoloValutativoCoda"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Appends the heading of a compilative requirement in the body, with number and title joined
    ''' into #REQCOMP#.
    ''' </summary>
    Private Function XBARFT_RequisitoCompilativo(ByVal num As String, ByVal titolo As String) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_RequisitoCompilativo"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim t As String = num & " " & titolo
                contenuto = contenuto.Replace("#REQCOMP#", ParagrafoXML(t))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Appends a paragraph heading inside a compilative requirement, using #PARAGRAFO# with the
    ''' same number, space, title form.
    ''' </summary>
    Private Function XBARFT_ParagrafoCompilativo(ByVal num As String, ByVal titolo As String) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_ParagrafoCompilativo"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim t As String = num & " " & titolo
                contenuto = contenuto.Replace("#PARAGRAFO#", ParagrafoXML(t))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Appends one described value: the description as a plain paragraph in #ELECOMP# and the value
    ''' as a justified paragraph in #ELECOMP_#.
    ''' </summary>
    Private Function XBARFT_ElementoCompilativo(ByVal elementoDescrizione As String, ByVal elementoValore As String) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_ElementoCompilativo"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim s As String = elementoDescrizione
                Dim v As String = elementoValore
                ' #ELECOMP# is not a substring of #ELECOMP_#, because the underscore sits before
                ' the closing #. The first Replace therefore leaves the second marker intact. A
                ' marker that did contain another would be consumed by whichever Replace ran
                ' first.
                contenuto = contenuto.Replace("#ELECOMP#", ParagrafoXML(s))
                contenuto = contenuto.Replace("#ELECOMP_#", ParagrafoXMLGiustificato(v))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Opens the applicability summary. Rows come from XBARFT_SintesiApplicabilitaRiga, and
    ''' XBARFT_SintesiApplicabilitaCoda closes it.
    ''' </summary>
    Private Function XBARFT_SintesiApplicabilitaTesta() As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SintesiApplicabilitaTesta"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Appends one applicability row, with number, description and result in three separate
    ''' placeholders.
    ''' </summary>
    Private Function XBARFT_SintesiApplicabilitaRiga(ByVal num As String, ByVal titolo As String, ByVal risultato As String) As String
        ' The status local is named Esito because Visual Basic names are case-insensitive, so
        ' Risultato would clash with the parameter risultato. Returning that parameter by mistake
        ' would hand the row's result text back as if it were an error.
        Dim Esito As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SintesiApplicabilitaRiga"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim num1 As String = num
                Dim tit As String = titolo
                Dim ris As String = risultato
                contenuto = contenuto.Replace("#SAR#", ParagrafoXML(num1))
                contenuto = contenuto.Replace("#SADESCRIZIONE#", ParagrafoXML(tit))
                contenuto = contenuto.Replace("#SARIS#", ParagrafoXML(ris))
                sb.Append(contenuto)
            Else
                Esito = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Esito = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Esito
    End Function
    ''' <summary>
    ''' Closes the applicability summary with fixed text.
    ''' </summary>
    Private Function XBARFT_SintesiApplicabilitaCoda() As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_SintesiApplicabilitaCoda"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Appends the fixed heading of the regulatory framework part with no substitutions.
    ''' </summary>
    Private Function XBARFT_QuadroNormativoTesta() As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_QuadroNormativoTesta"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Opens the directives list. Each directive comes from XBARFT_DirettiveRighe, and
    ''' XBARFT_DirettiveCoda ends the list.
    ''' </summary>
    Private Function XBARFT_DirettiveTesta() As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_DirettiveTesta"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Appends one directive, with its reference and title both as justified paragraphs.
    ''' </summary>
    Private Function XBARFT_DirettiveRighe(ByRef dr As XSalvataggio.DirettiveRow, ByVal numero As Integer) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_DirettiveRighe"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim r1 As String = ""
                Dim T1 As String = ""
                ' A Nothing row yields an empty reference and title; the entry is still appended
                ' rather than skipped.
                If Not dr Is Nothing Then
                    r1 = dr.dirRiferimento
                    T1 = dr.dirTitolo
                End If
                ' XBARFT_DisposizioniRighe uses the same #QNRIF# and #QNTIT# markers, so the two
                ' row templates can share a layout. Each is still looked up under its own key.
                contenuto = contenuto.Replace("#QNRIF#", ParagrafoXMLGiustificato(r1))
                contenuto = contenuto.Replace("#QNTIT#", ParagrafoXMLGiustificato(T1))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Closes the directives list with fixed text.
    ''' </summary>
    Private Function XBARFT_DirettiveCoda() As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_DirettiveCoda"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Opens the provisions list, whose entries are appended by XBARFT_DisposizioniRighe calls made
    ''' after it.
    ''' </summary>
    Private Function XBARFT_DisposizioniTesta() As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_DisposizioniTesta"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
    ''' <summary>
    ''' Appends one provision from dr, with reference and title as justified paragraphs. With dr
    ''' Nothing both are empty and the entry is still appended.
    ''' </summary>
    Private Function XBARFT_DisposizioniRighe(ByRef dr As XSalvataggio.DisposizioniRow, ByVal numero As Integer) As String
        Dim Risultato As String = ""
        Try
            Dim nomeVariabile As String = "XBARFT_DisposizioniRighe"
            Dim r As XModulo.VariabiliRow
            Dim contenuto As String = ""
            r = dlModulo.dsModulo.Variabili.FindByvarVariabile(nomeVariabile)
            If Not r Is Nothing Then
                contenuto = PuliziaImpostazioneXML(r.varValore, statoStampa.staFontStampa)
                Dim r1 As String = ""
                Dim t1 As String = ""
                If Not dr Is Nothing Then
                    r1 = dr.disRiferimento
                    t1 = dr.disTitolo
                End If
                contenuto = contenuto.Replace("#QNRIF#", ParagrafoXMLGiustificato(r1))
                contenuto = contenuto.Replace("#QNTIT#", ParagrafoXMLGiustificato(t1))
                sb.Append(contenuto)
            Else
                Risultato = "Si è verificato un errore interno durante il processo di stampa"
            End If
        Catch ex As Exception
            Risultato = "Si è verificato un errore interno durante il processo di stampa"
        End Try
        Return Risultato
    End Function
#End Region

End Class
