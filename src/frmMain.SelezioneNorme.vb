' Builds the detail panes shown after the user picks a requirement, a paragraph or a clause, all
' driven by the shared selection in ClassMain.ElementoSelezionato and its display strings in
' ClassMain.DescrizioniElementoSelezionato. The title helpers join the non-empty code parts of a
' standard into one label, and the norm list handler uses the selected row's key to filter the
' Norme and paragraph tables of dsModulo into a formatted rich text. MostraParagrafo and
' MostraComma fill summary list views and content, then reveal tab pages of utcMain by index or
' key. Saved values come from ClassMain.dlSalvataggio, whose tables are cleared and refilled
' before being read. The risk-analysis tab handler maps each sub-tab key to a load step followed
' by a show step.
Imports System.Data.Common
Imports System.Data.OleDb

Imports RegSw

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTree

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region "Dichiarazione Moduli dataset"
#End Region

#Region "Dichiarazione componenti in frmMain"
#End Region

#Region "Variabili selezione norme/ normativa obbligatoria e commi collegati"
    'variabili per la gestione della navigazione tra le norme dei commi
#End Region

#Region "Variabili selezione paragrafi"
#End Region

#Region "Variabili selezione commi"
#End Region

#Region "Variabili assistenza progettistica"
    'variabili per la gestione della criticità per commi
#End Region

#Region "Metodi componenti per impostare le label delle tab (Titolo normativa/norma)"

    ''' <summary>
    ''' Appends each non-empty part followed by a space, in the order unicei, en, iso, numero, and
    ''' does not trim, so the result keeps a trailing space. For example "A", "", "B", "7" gives "A
    ''' B 7 ", and four empty parts give "". If anything throws, the bare numero is returned.
    ''' </summary>
    Private Function CreaTitoloNorma(ByVal unicei As String, ByVal en As String, ByVal iso As String, ByVal numero As String) As String
        Dim titoloNorma As String = ""
        Try
            If unicei <> "" Then
                titoloNorma = titoloNorma & unicei & " "
            End If
            If en <> "" Then
                titoloNorma = titoloNorma & en & " "
            End If
            If iso <> "" Then
                titoloNorma = titoloNorma & iso & " "
            End If
            If numero <> "" Then
                titoloNorma = titoloNorma & numero & " "
            End If
        Catch ex As Exception
            titoloNorma = numero
        End Try
        Return titoloNorma
    End Function

    ''' <summary>
    ''' A non-empty revision is wrapped, so "2" gives "Revisione (2)". An empty revision gives an
    ''' empty string, so a caller can append the result without its own check.
    ''' </summary>
    Private Function CreaRevisioneNorma(ByVal revisione As String) As String
        Dim revisioneNorma As String = ""
        Try
            If revisione <> "" Then
                revisioneNorma = "Revisione (" & revisione & ")"
            End If

        Catch ex As Exception
            revisioneNorma = revisione
        End Try
        Return revisioneNorma
    End Function

    ''' <summary>
    ''' Builds the parts in the same order as CreaTitoloNorma and adds "Rev. (x)" last. For example
    ''' "A", "", "", "7", "1" gives "A 7 Rev. (1)", and with an empty revision it gives "A 7".
    ''' </summary>
    Private Function CreaTitoloNormaRevisione(ByVal unicei As String, ByVal en As String, ByVal iso As String, ByVal numero As String, ByVal revisione As String) As String
        Dim titoloNorma As String = ""
        Try
            If unicei <> "" Then
                titoloNorma = titoloNorma & unicei & " "
            End If
            If en <> "" Then
                titoloNorma = titoloNorma & en & " "
            End If
            If iso <> "" Then
                titoloNorma = titoloNorma & iso & " "
            End If
            If numero <> "" Then
                titoloNorma = titoloNorma & numero & " "
            End If
            If revisione <> "" Then
                titoloNorma = titoloNorma & "Rev. (" & revisione & ")"
            End If
            ' Each code part ends with a space, so Trim removes the one left at the end when the
            ' revision is empty.
            titoloNorma = titoloNorma.Trim()

        Catch ex As Exception
            titoloNorma = numero
        End Try
        Return titoloNorma
    End Function
#End Region

#Region "Metodi componenti per la selezione delle norme/normativa obbligatoria e commi collegati"
    'funzioni per selezione norme
    Private Sub PopolaListViewNormeRiepilogo()
        ' Clear removes the columns as well as the items, so the single untitled column must be
        ' added again, sized 22 less than the control's width.
        lsvNormeRiepilogo.Clear()
        lsvNormeRiepilogo.Columns.Add("", lsvNormeRiepilogo.Width - 22, HorizontalAlignment.Left)

        ' A level is added only when its description is non-empty. ImageIndex marks the level: 0
        ' section, 1 chapter, 2 requirement.
        If Not ClassMain.DescrizioniElementoSelezionato.deseleSezione = "" Then
            Dim itemSezione As ListViewItem = New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleSezione)
            itemSezione.ImageIndex = 0
            lsvNormeRiepilogo.Items.Add(itemSezione)
        End If

        If Not ClassMain.DescrizioniElementoSelezionato.deseleCapitolo = "" Then
            Dim itemCapitolo As ListViewItem = New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleCapitolo)
            itemCapitolo.ImageIndex = 1
            lsvNormeRiepilogo.Items.Add(itemCapitolo)
        End If

        If Not ClassMain.DescrizioniElementoSelezionato.deseleRequisito = "" Then
            Dim itemRequisito As ListViewItem = New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleRequisito)
            itemRequisito.ImageIndex = 2
            lsvNormeRiepilogo.Items.Add(itemRequisito)
        End If
    End Sub

    ''' <summary>
    ''' Builds the full description of the clicked norm. The list position is used directly as the
    ''' row index into ClassMain.dvNorme, so the list must be filled in the same order as that view.
    ''' When the selection is cleared the event still fires, SelectedItems(0) throws, and the Catch
    ''' shows just an empty line.
    ''' </summary>
    Private Sub lsvNorme_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvNorme.SelectedIndexChanged
        rtbNormeDettaglio.Text = ""
        Dim index As Integer
        Dim unicei As String = ""
        Dim en As String = ""
        Dim iso As String = ""
        Dim numero As String = ""
        Dim titolo As String = ""
        Dim revisione As String = ""
        Dim corrispondenza As String = ""
        Dim tipoNorma As String = ""
        Dim descrizione As String = ""
        Dim anno As String = ""
        Dim paragrafo As String = ""
        Dim scopo As String = ""

        Dim testoDettaglio As String = ""

        Try
            ' The five key fields read here identify the norm in every later filter.
            index = lsvNorme.SelectedItems(0).Index
            unicei = ClassMain.dvNorme(index).Item("norUnicei").ToString
            en = ClassMain.dvNorme(index).Item("norEn").ToString
            iso = ClassMain.dvNorme(index).Item("norIso").ToString
            numero = ClassMain.dvNorme(index).Item("norNumero").ToString
            revisione = ClassMain.dvNorme(index).Item("norRevisione").ToString

            ' The code title comes first. The revision is shown as its own section rather than
            ' inside the title.
            testoDettaglio = testoDettaglio & CreaTitoloNorma(unicei, en, iso, numero) & Environment.NewLine & Environment.NewLine
            If Not revisione = "" Then
                testoDettaglio = testoDettaglio & "Revisione:" & Environment.NewLine & revisione & Environment.NewLine & Environment.NewLine
            End If
            ' The key values are placed between single quotes in the filter expression. A value
            ' that makes the expression invalid, or a key with no matching row, throws and sends
            ' control to the Catch with only the text built so far.
            Dim filtro As String = "norUnicei = '" & unicei & "' and norEn = '" & en & "' and norIso = '" & iso & "' and norNumero = '" & numero & "' and norRevisione = '" & revisione & "'"
            Dim dv As DataView = New DataView(dsModulo.Tables("Norme"), filtro, "norUnicei, norEn, norIso, norNumero, norRevisione", DataViewRowState.CurrentRows)
            ' Only the first matching row supplies the descriptive fields.
            titolo = dv.Item(0).Item("norTitolo").ToString
            descrizione = dv.Item(0).Item("norDescrizione").ToString
            corrispondenza = dv.Item(0).Item("norCorrispondenza").ToString
            tipoNorma = dv.Item(0).Item("norTipoNorma").ToString
            anno = dv.Item(0).Item("norAnno").ToString
            ' Each section is added only when its text is non-empty, as a heading line, the text
            ' and a blank line.
            If Not titolo = "" Then
                testoDettaglio = testoDettaglio & "Titolo:" & Environment.NewLine & titolo & Environment.NewLine & Environment.NewLine
            End If
            If Not descrizione = "" Then
                testoDettaglio = testoDettaglio & "Descrizione:" & Environment.NewLine & descrizione & Environment.NewLine & Environment.NewLine
            End If
            If Not corrispondenza = "" Then
                testoDettaglio = testoDettaglio & "Corrispondenza:" & Environment.NewLine & corrispondenza & Environment.NewLine & Environment.NewLine
            End If
            If Not tipoNorma = "" Then
                testoDettaglio = testoDettaglio & "Tipo:" & Environment.NewLine & tipoNorma & Environment.NewLine & Environment.NewLine
            End If
            If Not anno = "" Then
                testoDettaglio = testoDettaglio & "Anno:" & Environment.NewLine & anno & Environment.NewLine & Environment.NewLine
            End If

            Dim sFiltroParagrafi As String
            Dim dv_NormeParagrafi_RequisitiX As DataView
            ' The section type decides which link table is used. "SEC" uses the compilativi table,
            ' keyed by ccNumero and rcNumero. Any other type uses the valutativi table, keyed by
            ' cvNumero and rvNumero. Both are filtered by the current selection plus the norm key
            ' and sorted by paragraph.
            If ClassMain.ElementoSelezionato.eleTipoSezione = "SEC" Then
                sFiltroParagrafi = "sezNumero = '" & ClassMain.ElementoSelezionato.eleSezione & "' and ccNumero = '" & ClassMain.ElementoSelezionato.eleCapitolo & "' and rcNumero = '" & ClassMain.ElementoSelezionato.eleRequisito & "' and norUnicei = '" & unicei & "' and norEn = '" & en & "' and norIso = '" & iso & "' and norNumero = '" & numero & "' and norRevisione = '" & revisione & "'"
                Dim dv_NormeParagrafi_RequisitiCompilativi As DataView = New DataView(dsModulo.Tables("NormeParagrafi_RequisitiCompilativi"), sFiltroParagrafi, "norUnicei, norEn, norIso, norNumero, norRevisione, npParagrafo", DataViewRowState.CurrentRows)
                dv_NormeParagrafi_RequisitiX = dv_NormeParagrafi_RequisitiCompilativi
            Else
                sFiltroParagrafi = "sezNumero = '" & ClassMain.ElementoSelezionato.eleSezione & "' and cvNumero = '" & ClassMain.ElementoSelezionato.eleCapitolo & "' and rvNumero = '" & ClassMain.ElementoSelezionato.eleRequisito & "' and norUnicei = '" & unicei & "' and norEn = '" & en & "' and norIso = '" & iso & "' and norNumero = '" & numero & "' and norRevisione = '" & revisione & "'"
                Dim dv_NormeParagrafi_RequisitiValutativi As DataView = New DataView(dsModulo.Tables("NormeParagrafi_RequisitiValutativi"), sFiltroParagrafi, "norUnicei, norEn, norIso, norNumero, norRevisione, npParagrafo", DataViewRowState.CurrentRows)
                dv_NormeParagrafi_RequisitiX = dv_NormeParagrafi_RequisitiValutativi
            End If

            ' For each paragraph linked to the selected requirement, its text is looked up in
            ' NormeParagrafi by the full norm key plus the paragraph number, and each matching row
            ' is printed.
            For y As Integer = 0 To dv_NormeParagrafi_RequisitiX.Count - 1
                Dim filtro3 As String = "norUnicei = '" & unicei & "' and norEn = '" & en & "' and norIso = '" & iso & "' and norNumero = '" & numero & "' and norRevisione = '" & revisione & "' and npParagrafo = '" & dv_NormeParagrafi_RequisitiX.Item(y).Item("npParagrafo").ToString & "'"
                Dim dv_NormeParagrafi As DataView = New DataView(dsModulo.Tables("NormeParagrafi"), filtro3, "norUnicei, norEn, norIso, norNumero, norRevisione, npParagrafo", DataViewRowState.CurrentRows)
                For z As Integer = 0 To dv_NormeParagrafi.Count - 1
                    paragrafo = ""
                    scopo = ""
                    paragrafo = dv_NormeParagrafi.Item(z).Item("npParagrafo").ToString
                    scopo = dv_NormeParagrafi.Item(z).Item("npScopo").ToString
                    ' Paragraph "0" holds the norm's scope, printed under "Scopo:" only when it
                    ' has text. Any other non-empty number is always printed, even with empty
                    ' text. For example paragraph "4.2" gives the heading "Paragrafo 4.2:"
                    ' followed by its text.
                    If paragrafo = "0" Then
                        If Not scopo = "" Then
                            testoDettaglio = testoDettaglio & "Scopo:" & Environment.NewLine & scopo & Environment.NewLine & Environment.NewLine
                        End If
                    Else
                        If Not paragrafo = "" Then
                            testoDettaglio = testoDettaglio & "Paragrafo " & paragrafo & ":" & Environment.NewLine & scopo & Environment.NewLine & Environment.NewLine
                        End If

                    End If

                Next z
            Next y

            ' Formatting applies to the current selection of the box, so it must run after the
            ' text is in place.
            rtbNormeDettaglio.Text = "" & Environment.NewLine & testoDettaglio
            ImpostazioniRTBNormeDettaglio()

        Catch ex As Exception
            ' On failure the partial text is still shown and formatted, so the pane never keeps
            ' the previous norm's text.
            rtbNormeDettaglio.Text = "" & Environment.NewLine & testoDettaglio
            ImpostazioniRTBNormeDettaglio()
        End Try
    End Sub

    ''' <summary>
    ''' Selects the whole text, sets tab stops and left and right indents on it, then collapses the
    ''' selection to the start so nothing stays highlighted. Any error here is ignored and leaves
    ''' the text unformatted.
    ''' </summary>
    Private Sub ImpostazioniRTBNormeDettaglio()
        Try
            rtbNormeDettaglio.AcceptsTab = True
            rtbNormeDettaglio.SelectAll()
            rtbNormeDettaglio.SelectionTabs = New Integer() {1, 10, 20, 100, 200}
            rtbNormeDettaglio.SelectionIndent = 10
            rtbNormeDettaglio.SelectionRightIndent = 10
            rtbNormeDettaglio.Select(0, 0)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The tabs are shown by position, so this depends on the page order of utcMain.
    ''' </summary>
    Private Sub MostraParagrafo()
        PopolaListViewParagrafoRiepilogo()
        PopolaDataGridParagrafo()
        utcMain.Tabs(4).Visible = True
        utcMain.Tabs(8).Visible = True
    End Sub


    ''' <summary>
    ''' Filters ElementiCompilativi of dsModulo by the selected section, chapter, requirement and
    ''' paragraph, ordered by ecOrdine. The view is shared through ClassMain.dvElementiCompilativi,
    ''' and its ecNoteUtente column is overwritten with the values saved in dsSalvataggio before the
    ''' grid is bound.
    ''' </summary>
    Private Sub PopolaDataGridParagrafo()
        Dim filtro As String = "sezNumero = '" & ClassMain.ElementoSelezionato.eleSezione & "' and ccNumero = '" & ClassMain.ElementoSelezionato.eleCapitolo & "' and rcNumero = '" & ClassMain.ElementoSelezionato.eleRequisito & "' and parNumero = '" & ClassMain.ElementoSelezionato.eleParagrafo & "'"
        Dim dv As DataView = New DataView(dsModulo.Tables("ElementiCompilativi"), filtro, "ecOrdine", DataViewRowState.CurrentRows)
        ClassMain.dvElementiCompilativi = dv

        'ho bisogno di caricare dsSalvataggio prima del ciclo perchè lo uso successivamente
        ClassMain.dlSalvataggio.dsSalvataggio.ElementiCompilativi.Clear()
        ' Clearing before Fill means the lookup below sees only the rows the adapter returns now,
        ' not rows left from an earlier load.
        ClassMain.dlSalvataggio.daElementiCompilativi.Fill(ClassMain.dlSalvataggio.dsSalvataggio.ElementiCompilativi)

        For x As Integer = 0 To ClassMain.dvElementiCompilativi.Count - 1
            ' The note is reset first, so an element with no saved row shows empty instead of a
            ' value left over from an earlier paragraph. Writing through the view edits the row in
            ' the dsModulo table.
            ClassMain.dvElementiCompilativi(x).Item("ecNoteUtente") = String.Empty

            Dim elementoCompilativo As XSalvataggio.ElementiCompilativiRow
            ' The lookup is by the ecCodice key and returns Nothing when the element has never
            ' been saved.
            elementoCompilativo = ClassMain.dlSalvataggio.dsSalvataggio.ElementiCompilativi.FindByecCodice(ClassMain.dvElementiCompilativi(x).Item("ecCodice").ToString)
            If Not elementoCompilativo Is Nothing Then
                ClassMain.dvElementiCompilativi(x).Item("ecNoteUtente") = elementoCompilativo.ecValore
            End If

        Next x
        ' The grid is bound only after every note has been filled in.
        grdElementiCompilativi.DataSource = ClassMain.dvElementiCompilativi
    End Sub

    ''' <summary>
    ''' Same levels as the norm summary, plus the paragraph with image 4 and the clause with image
    ''' 3. Note that the paragraph uses a higher image index than the clause.
    ''' </summary>
    Private Sub PopolaListViewParagrafoRiepilogo()
        lsvParagrafoRiepilogo.Clear()
        lsvParagrafoRiepilogo.Columns.Add("", lsvParagrafoRiepilogo.Width - 22, HorizontalAlignment.Left)

        If Not ClassMain.DescrizioniElementoSelezionato.deseleSezione = "" Then
            Dim itemSezione As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleSezione)
            itemSezione.ImageIndex = 0
            lsvParagrafoRiepilogo.Items.Add(itemSezione)
        End If

        If Not ClassMain.DescrizioniElementoSelezionato.deseleCapitolo = "" Then
            Dim itemCapitolo As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleCapitolo)
            itemCapitolo.ImageIndex = 1
            lsvParagrafoRiepilogo.Items.Add(itemCapitolo)
        End If

        If Not ClassMain.DescrizioniElementoSelezionato.deseleRequisito = "" Then
            Dim itemRequisito As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleRequisito)
            itemRequisito.ImageIndex = 2
            lsvParagrafoRiepilogo.Items.Add(itemRequisito)
        End If

        If Not ClassMain.DescrizioniElementoSelezionato.deselePararagrafo = "" Then
            Dim itemCodice As ListViewItem = New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deselePararagrafo)
            itemCodice.ImageIndex = 4
            lsvParagrafoRiepilogo.Items.Add(itemCodice)
        End If

        If Not ClassMain.DescrizioniElementoSelezionato.deseleComma = "" Then
            Dim itemComma As ListViewItem = New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleComma)
            itemComma.ImageIndex = 3
            lsvParagrafoRiepilogo.Items.Add(itemComma)
        End If
    End Sub


    ''' <summary>
    ''' Fills the clause summary and text, fills the summaries for the technical file and risk
    ''' analysis tabs, and shows tabs 5 to 8. Clauses of type "N" then have the "fascicolo" and
    ''' "analisi" tabs hidden again.
    ''' </summary>
    Private Sub MostraComma()
        PopolaListViewCommaRiepilogo()
        PopolaRTBComma()
        PopolaListViewFascicoloTecnicoRiepilogo()
        PopolaListViewAnalisiRischiRiepilogo()
        utcMain.Tabs(5).Visible = True
        utcMain.Tabs(6).Visible = True
        utcMain.Tabs(7).Visible = True
        utcMain.Tabs(8).Visible = True
        ' FindBycomCodice returns Nothing when the selected clause code has no row. Reading
        ' comTipo then throws, and nothing in this method catches it.
        If ClassMain.dlModulo.dsModulo.Commi.FindBycomCodice(ClassMain.ElementoSelezionato.eleComma).comTipo = "N" Then
            utcMain.Tabs("fascicolo").Visible = False
            utcMain.Tabs("analisi").Visible = False
        Else
            utcMain.Tabs("fascicolo").Visible = True
            utcMain.Tabs("analisi").Visible = True
        End If
    End Sub

    Private Sub PopolaListViewCommaRiepilogo()
        lsvCommaRiepilogo.Clear()
        lsvCommaRiepilogo.Columns.Add("", lsvCommaRiepilogo.Width - 22, HorizontalAlignment.Left)
        If Not ClassMain.DescrizioniElementoSelezionato.deseleSezione = "" Then
            Dim itemSezione As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleSezione)
            itemSezione.ImageIndex = 0
            lsvCommaRiepilogo.Items.Add(itemSezione)
        End If
        If Not ClassMain.DescrizioniElementoSelezionato.deseleCapitolo = "" Then
            Dim itemCapitolo As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleCapitolo)
            itemCapitolo.ImageIndex = 1
            lsvCommaRiepilogo.Items.Add(itemCapitolo)
        End If
        If Not ClassMain.DescrizioniElementoSelezionato.deseleRequisito = "" Then
            Dim itemRequisito As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleRequisito)
            itemRequisito.ImageIndex = 2
            lsvCommaRiepilogo.Items.Add(itemRequisito)
        End If

        If Not ClassMain.DescrizioniElementoSelezionato.deselePararagrafo = "" Then
            Dim itemCodice As ListViewItem = New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deselePararagrafo)
            itemCodice.ImageIndex = 4
            lsvCommaRiepilogo.Items.Add(itemCodice)
        End If

        If Not ClassMain.DescrizioniElementoSelezionato.deseleComma = "" Then
            Dim itemComma As ListViewItem = New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleComma)
            itemComma.ImageIndex = 3
            lsvCommaRiepilogo.Items.Add(itemComma)
        End If


    End Sub

    ''' <summary>
    ''' Filters Commi by the selected section, the cvNumero and rvNumero columns and the clause
    ''' code. Only the first row's text is shown. With no match the box stays empty and no
    ''' formatting is applied.
    ''' </summary>
    Private Sub PopolaRTBComma()
        rtbComma.Text = ""
        Dim filtro As String = "sezNumero = '" & ClassMain.ElementoSelezionato.eleSezione & "' and cvNumero = '" & ClassMain.ElementoSelezionato.eleCapitolo & "' and rvNumero = '" & ClassMain.ElementoSelezionato.eleRequisito & "' and comCodice = '" & ClassMain.ElementoSelezionato.eleComma & "'"
        Dim dv As DataView = New DataView(dsModulo.Tables("Commi"), filtro, "comOrdine", DataViewRowState.CurrentRows)
        If Not dv.Count = 0 Then
            rtbComma.Text = "" & Environment.NewLine & dv.Item(0).Item("comTesto").ToString
            ImpostazioniRtbComma()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same steps as ImpostazioniRTBNormeDettaglio but with wider tab stops and an indent
    ''' of 20 on each side.
    ''' </summary>
    Private Sub ImpostazioniRtbComma()
        Try
            rtbComma.AcceptsTab = True
            rtbComma.SelectAll()
            rtbComma.SelectionTabs = New Integer() {40, 60, 80, 100, 200}
            rtbComma.SelectionIndent = 20
            rtbComma.SelectionRightIndent = 20
            rtbComma.Select(0, 0)
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Metodi componenti per la gestione della assistenza progettistica"
    ''' <summary>
    ''' A Nothing tab is ignored. Each known key loads its data and then shows it, except "aiuti",
    ''' which only shows. Any other key does nothing.
    ''' </summary>
    Private Sub utcAnalisiRischi_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcAnalisiRischi.SelectedTabChanged
        If Not e.Tab Is Nothing Then
            If e.Tab.Key = "riepilogo" Then
                CaricaRiepilogoAr()
                MostraRiepilogoAr()
            End If
            If e.Tab.Key = "valutazione" Then
                CaricaValutazioneAr()
                MostraValutazioneAr()
            End If
            If e.Tab.Key = "commenti" Then
                CaricaCommentiAr()
                MostraCommentiAr()
            End If
            If e.Tab.Key = "immagini" Then
                CaricaImmaginiAr()
                MostraImmaginiAr()
            End If
            If e.Tab.Key = "aiuti" Then
                MostraAiutiAr()
            End If
            If e.Tab.Key = "criticita" Then
                CaricaCriticitaAr()
                MostraCriticitaAr()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same summary levels and image indexes as the clause summary, drawn into the risk analysis
    ''' tab.
    ''' </summary>
    Private Sub PopolaListViewAnalisiRischiRiepilogo()
        lsvAnalisiRischiRiepilogo.Clear()
        lsvAnalisiRischiRiepilogo.Columns.Add("", lsvAnalisiRischiRiepilogo.Width - 22, HorizontalAlignment.Left)
        If Not ClassMain.DescrizioniElementoSelezionato.deseleSezione = "" Then
            Dim itemSezione As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleSezione)
            itemSezione.ImageIndex = 0
            lsvAnalisiRischiRiepilogo.Items.Add(itemSezione)
        End If
        If Not ClassMain.DescrizioniElementoSelezionato.deseleCapitolo = "" Then
            Dim itemCapitolo As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleCapitolo)
            itemCapitolo.ImageIndex = 1
            lsvAnalisiRischiRiepilogo.Items.Add(itemCapitolo)
        End If
        If Not ClassMain.DescrizioniElementoSelezionato.deseleRequisito = "" Then
            Dim itemRequisito As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleRequisito)
            itemRequisito.ImageIndex = 2
            lsvAnalisiRischiRiepilogo.Items.Add(itemRequisito)
        End If
        If Not ClassMain.DescrizioniElementoSelezionato.deselePararagrafo = "" Then
            Dim itemCodice As ListViewItem = New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deselePararagrafo)
            itemCodice.ImageIndex = 4
            lsvAnalisiRischiRiepilogo.Items.Add(itemCodice)
        End If


        If Not ClassMain.DescrizioniElementoSelezionato.deseleComma = "" Then
            Dim itemComma As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleComma)
            itemComma.ImageIndex = 3
            lsvAnalisiRischiRiepilogo.Items.Add(itemComma)
        End If
    End Sub

    ''' <summary>
    ''' Loads the summary and the assisted evaluation rows for the selected clause. Each table is
    ''' cleared first, so it holds only the rows of the current clause. If the first load throws,
    ''' the second is not attempted.
    ''' </summary>
    Private Sub CaricaRiepilogoAr()
        Try
            ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo.Clear()
            ' The adapter's query is filtered by this parameter, so it must be set before Fill.
            ' Otherwise the rows of the previously selected clause would be loaded.
            ClassMain.dlSalvataggio.daArRiepilogoComCodice.SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ClassMain.dlSalvataggio.daArRiepilogoComCodice.Fill(ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo)

            ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.Clear()
            ClassMain.dlSalvataggio.daArValutazioneAssistitaComCodice.SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ClassMain.dlSalvataggio.daArValutazioneAssistitaComCodice.Fill(ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita)

        Catch ex As Exception
            ' No document open (as at start): there is no store to read, nothing to report.
            If ClassMain.AppStato.filesalvataggio <> "" Then MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region

End Class
