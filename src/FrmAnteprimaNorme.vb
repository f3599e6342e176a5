''' <summary>
''' Shows a read-only summary of one standard, taken from the key fields in eleAnteprimaNorme and
''' the "Norme" and "NormeParagrafi" tables of dlModulo.dsModulo. On load, the form sizes and places
''' itself from preferences, sets the font, and calls VisualizzaAnteprimaNorma. That method builds
''' one string from the heading (CreaTitoloNorma), the non-empty row fields and the scope paragraph.
''' It then writes the string to the RichTextBox and formats it with ImpostazioniRTBNormeDettaglio.
''' Errors in the event handlers are swallowed, so the form still opens with whatever text was
''' built.
''' </summary>
Public Class FrmAnteprimaNorme
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

#End Region

    ''' <summary>
    ''' When True, the next Closing is cancelled once and the flag is reset, so only that single
    ''' close attempt is blocked.
    ''' </summary>
    Private flagannullachiusuraform As Boolean = False
    Private Sub FrmAnteprimaNorme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Width and height are set before Left and Top because the position helpers take the
            ' new size as input.
            Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200)
            Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)
            Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
            Me.Top = PosizioneFormVert(Me.Top, Me.Height)

            Me.rtbNormeDettaglio.Font = CreaFontdaPreferenze()

            'visualizzo anteprima norma
            Me.VisualizzaAnteprimaNorma()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub FrmAnteprimaNorme_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If flagannullachiusuraform = True Then e.Cancel = True : Me.flagannullachiusuraform = False
    End Sub


    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        'btn Chiudi
        Try

            Me.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Whenever the tab control takes focus, it returns to the first tab and hands focus to the
    ''' detail text box.
    ''' </summary>
    Private Sub utcAnteprimaNorme_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcAnteprimaNorme.GotFocus
        Me.utcAnteprimaNorme.Tabs(0).Selected = True

        Me.rtbNormeDettaglio.Focus()

    End Sub



    Private Sub VisualizzaAnteprimaNorma()
        'visualizzo la norma selezionata per l'utente in un testo riassuntivo - solo informazioni di pi alto livello: NORME e NORMEPARAGRAFI

        Me.rtbNormeDettaglio.Text = ""

        ' The five key fields below identify one standard and are reused unchanged in both table
        ' filters.
        Dim norUnicei As String = ""
        Dim norEn As String = ""
        Dim norIso As String = ""
        Dim norNumero As String = ""
        Dim norRevisione As String = ""

        Dim norTitolo As String = ""
        Dim norDescrizione As String = ""
        Dim norCorrispondenza As String = ""
        Dim norTipoNorma As String = ""
        Dim norAnno As String = ""

        Dim npParagrafo As String = ""
        Dim npScopo As String = ""

        Dim TestoRTB As String = ""

        Try

            'determino UNICEI EN ISO NUMERO Revisione 
            norUnicei = eleAnteprimaNorme.anUnicei
            norEn = eleAnteprimaNorme.anEn
            norIso = eleAnteprimaNorme.anIso
            norNumero = eleAnteprimaNorme.anNumero
            norRevisione = eleAnteprimaNorme.anRevisione


            'TITOLO NORMA 
            TestoRTB = TestoRTB & CreaTitoloNorma(norUnicei, norEn, norIso, norNumero) & Environment.NewLine & Environment.NewLine

            'ID REVISIONE
            If norRevisione <> "" Then TestoRTB = TestoRTB & "Revisione:" & Environment.NewLine & norRevisione & Environment.NewLine & Environment.NewLine

            ' Single quotes inside each key are doubled so the value stays inside its quoted
            ' literal in the DataView filter expression.
            Dim strSelect As String = "norUnicei = '" & Replace(norUnicei, "'", "''") & "' and norEn = '" & Replace(norEn, "'", "''") & "' and norIso = '" & Replace(norIso, "'", "''") & "' and norNumero = '" & Replace(norNumero, "'", "''") & "' and norRevisione = '" & Replace(norRevisione, "'", "''") & "'"

            Dim myView As DataView = New DataView(dlModulo.dsModulo.Tables("Norme"), strSelect, "norUnicei, norEn, norIso, norNumero, norRevisione", DataViewRowState.CurrentRows)

            ' Only the first matching row is read. If no row matches, Item(0) throws and the Catch
            ' block shows just the heading and revision built so far.
            norTitolo = myView.Item(0).Item("norTitolo").ToString
            norDescrizione = myView.Item(0).Item("norDescrizione").ToString
            norCorrispondenza = myView.Item(0).Item("norCorrispondenza").ToString
            norTipoNorma = myView.Item(0).Item("norTipoNorma").ToString
            norAnno = myView.Item(0).Item("norAnno").ToString

            'NORTITOLO
            If norTitolo <> "" Then TestoRTB = TestoRTB & "Titolo:" & Environment.NewLine & norTitolo & Environment.NewLine & Environment.NewLine

            'NORDESCRIZIONE
            If norDescrizione <> "" Then TestoRTB = TestoRTB & "Descrizione:" & Environment.NewLine & norDescrizione & Environment.NewLine & Environment.NewLine

            'NORCORRISPONDENZA
            If norCorrispondenza <> "" Then TestoRTB = TestoRTB & "Corrispondenza:" & Environment.NewLine & norCorrispondenza & Environment.NewLine & Environment.NewLine

            'NORTIPONORMA
            If norTipoNorma <> "" And UCase(norTipoNorma) <> "U" And UCase(norTipoNorma) <> "L" Then TestoRTB = TestoRTB & "Tipo:" & Environment.NewLine & norTipoNorma & Environment.NewLine & Environment.NewLine

            'NORANNO
            If norAnno <> "" Then TestoRTB = TestoRTB & "Anno:" & Environment.NewLine & norAnno & Environment.NewLine & Environment.NewLine


            'visualizzazione dei campi della tabella NormeParagrafi - tabella figlia (cio dove ci sono i paragrafi di ogni norma)
            strSelect = "norUnicei = '" & Replace(norUnicei, "'", "''") & "' and norEn = '" & Replace(norEn, "'", "''") & "' and norIso = '" & Replace(norIso, "'", "''") & "' and norNumero = '" & Replace(norNumero, "'", "''") & "' and norRevisione = '" & Replace(norRevisione, "'", "''") & "'"

            ' Child rows use the same five-key filter and are sorted by npParagrafo.
            Dim myViewFiglio As DataView = New DataView(dlModulo.dsModulo.Tables("NormeParagrafi"), strSelect, "norUnicei, norEn, norIso, norNumero, norRevisione, npParagrafo", DataViewRowState.CurrentRows)
            Dim n As Integer

            ' Only rows whose npParagrafo is exactly "0" and whose npScopo is non-empty add a
            ' "Scopo:" block, and each such row adds its own block. With no child rows, nothing is
            ' added.
            For n = 0 To myViewFiglio.Count - 1

                'azzero le variabili npParagrafo e npScopo
                npParagrafo = ""
                npScopo = ""

                npParagrafo = myViewFiglio.Item(n).Item("npParagrafo").ToString
                npScopo = myViewFiglio.Item(n).Item("npScopo").ToString

                If npParagrafo = "0" And npScopo <> "" Then TestoRTB = TestoRTB & "Scopo:" & Environment.NewLine & npScopo & Environment.NewLine & Environment.NewLine
            Next n

            ' A leading blank line is put before the summary text.
            Me.rtbNormeDettaglio.Text = "" & Environment.NewLine & TestoRTB

            'Impostazione del RichTextBox degli elementi principali della norma
            Call Me.ImpostazioniRTBNormeDettaglio()

        Catch ex As Exception

            ' On any error, the partial text is still shown and formatted, so the box is never
            ' left empty when a heading was built.
            Me.rtbNormeDettaglio.Text = "" & Environment.NewLine & TestoRTB
            'Impostazione del RichTextBox degli elementi principali della norma
            Call Me.ImpostazioniRTBNormeDettaglio()
        End Try

    End Sub

    ''' <summary>
    ''' Joins the non-empty parts in the order UNICEI, EN, ISO, number, each followed by a space.
    ''' For example, "UNI", "EN", "" and "123" give "UNI EN 123 " with a trailing space, and
    ''' all-empty input gives "".
    ''' </summary>
    Private Function CreaTitoloNorma(ByVal unicei As String, ByVal en As String, ByVal iso As String, ByVal numero As String) As String

        Dim titolo As String = ""

        Try

            If unicei <> "" Then

                titolo = titolo & unicei & " "

            End If

            If en <> "" Then

                titolo = titolo & en & " "

            End If

            If iso <> "" Then

                titolo = titolo & iso & " "

            End If

            If numero <> "" Then

                titolo = titolo & numero & " "

            End If


        Catch ex As Exception

            ' If concatenation fails, the heading falls back to the bare number.
            titolo = numero
        End Try

        Return titolo

    End Function

    ''' <summary>
    ''' Formatting is applied to a selection, so the whole text is selected first. That way, the tab
    ''' stops and the 10-unit left and right indents apply to every paragraph.
    ''' </summary>
    Private Sub ImpostazioniRTBNormeDettaglio()
        Try

            'Impostazioni Rich Text Box
            Me.rtbNormeDettaglio.AcceptsTab = True

            'Seleziona tutto il testo nel Rich Text Box
            Me.rtbNormeDettaglio.SelectAll()

            'Imposta le Tabulazioni nel Rich Text Box
            Me.rtbNormeDettaglio.SelectionTabs = New Integer() {1, 10, 20, 100, 200}

            'Imposta il paragrafo in modo da inserire uno spazio interno sinistro
            Me.rtbNormeDettaglio.SelectionIndent = 10
            ' Select(0, 0) then clears the selection and puts the caret at the start, so the text
            ' does not appear highlighted.
            Me.rtbNormeDettaglio.SelectionRightIndent = 10

            'Seleziona la prima riga del testo
            Me.rtbNormeDettaglio.Select(0, 0)

        Catch ex As Exception

        End Try
    End Sub
End Class
