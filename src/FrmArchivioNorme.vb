' Shows the standards held in the shared "Norme" table, except types 'U' and 'L', in a grid, and
' lets the user filter, preview or pick one. Each grid row gets a computed column
' norRiferimentoCompleto, built from the row's component columns. The text filter matches that
' column, and picking a row copies its value. A pick is reported through ClassMain shared state:
' eleArchivioNorme receives reference, title and type, and AppStato.norId becomes -2. Closing with
' btnChiudi leaves norId at 0. The filter and preview dialogs exchange data with this form only
' through AppStato and eleAnteprimaNorme.
Imports Infragistics.Win.UltraWinGrid
Public Class FrmArchivioNorme
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

#Region " Inizio"
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub
#End Region

#End Region

#Region " Dichiarazioni "
    ''' <summary>
    ''' Reassigned by MostraNorme to the same view that is bound to the grid.
    ''' </summary>
    Private dvArchivioNorme As DataView
#End Region


#Region " M4\D67 Inizio Codice aggiunto manualmente "
    Private Sub FrmArchivioNorme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Dimensiona Form
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)

        ' Posiziona Form
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        ' Setta id norme
        Dim fontOggetto As Font = ClassMain.CreaFontdaPreferenze()
        Me.grdArchivioNorme.Font = fontOggetto

        ' Reset first, so the caller sees 0 if the form is closed any way other than a pick.
        ClassMain.AppStato.norId = 0

        dvArchivioNorme = New DataView
        ' Binding must come before the column and sort setup below, because the band's columns
        ' exist only once DataSource is set.
        MostraNorme()

        grdArchivioNorme.DisplayLayout.Bands(0).Columns("norOrdinamentoUno").Hidden = True
        grdArchivioNorme.DisplayLayout.Bands(0).Columns("norOrdinamentoDue").Hidden = True
        grdArchivioNorme.DisplayLayout.Bands(0).Columns("norOrdinamentoTre").Hidden = True

        ' The grid's own sort replaces the DataView's sort for display. False means ascending on
        ' norOrdinamentoUno, which stays hidden.
        grdArchivioNorme.DisplayLayout.Bands(0).SortedColumns.Clear()
        grdArchivioNorme.DisplayLayout.Bands(0).SortedColumns.Add("norOrdinamentoUno", False)

        Dim objRow As UltraGridRow
        ' Activating the first row lets Aggiungi or Anteprima act on a row without a click first.
        ' Nothing is selected when the filter in MostraNorme leaves no rows.
        If grdArchivioNorme.Rows.Count > 0 Then
            objRow = grdArchivioNorme.Rows(0)
            grdArchivioNorme.ActiveRow = objRow
            objRow.Selected = True
        End If

    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click

        AggiungiNorme()

    End Sub
    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        ClassMain.AppStato.norId = 0
        Me.Close()
    End Sub
    Private Sub grdArchivioNorme_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdArchivioNorme.AfterRowActivate
        ' Keeps the selection in step with the active row when it changes by keyboard or code.
        grdArchivioNorme.ActiveRow.Selected = True
    End Sub
    ''' <summary>
    ''' Runs for each row as it is bound or refreshed, so the computed reference is always present
    ''' before filtering or picking. Any error leaves the cell as it was.
    ''' </summary>
    Private Sub grdArchivioNorme_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles grdArchivioNorme.InitializeRow
        Try
            e.Row.Cells("norRiferimentoCompleto").Value = CreaTitoloNorma(e.Row.Cells("norUnicei").Text, e.Row.Cells("norEn").Text, e.Row.Cells("norIso").Text, e.Row.Cells("norNumero").Text, e.Row.Cells("norRevisione").Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdArchivioNorme_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdArchivioNorme.DoubleClickRow
        AggiungiNorme()
    End Sub
    Private Sub tbarArchivio_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarArchivio.ButtonClick
        ' Dispatch is by the button's Tag string; buttons with other tags do nothing.
        Select Case e.Button.Tag
            ' Gestione toolbar Archivio
            Case "btnFiltro"
                FiltroArchivio()
            Case "btnAnteprima"
                AnteprimaNorma()
        End Select
    End Sub
    ''' <summary>
    ''' Joins the non-empty parts with spaces, and the revision goes last in brackets. Example: "X",
    ''' "Y", "", "123", "2" gives "X Y 123 Rev. (2)"; with an empty revision the result is "X Y
    ''' 123".
    ''' </summary>
    Private Function CreaTitoloNorma(ByVal unicei As String, ByVal en As String, ByVal iso As String, ByVal numero As String, ByVal revisione As String) As String
        Dim titolo As String = ""

        Try
            If unicei <> "" Then
                titolo += unicei + " "
            End If

            If en <> "" Then
                titolo += en + " "
            End If

            If iso <> "" Then
                titolo += iso + " "
            End If

            If numero <> "" Then
                titolo += numero + " "
            End If
            If revisione <> "" Then
                titolo += "Rev. (" + revisione + ")"
            End If
            ' Removes the trailing space left when there is no revision part.
            titolo = titolo.Trim
        Catch ex As Exception
            ' On any failure the title falls back to the bare number.
            titolo = numero
        End Try

        Return (titolo)
    End Function

    Private Sub MostraNorme()
        Try
            Dim dvApp As DataView
            Dim strFilter As String = "norTipoNorma <> 'U' and norTipoNorma <> 'L'"

            ' CurrentRows omits deleted rows. The sort here is by the component columns, but the
            ' grid later re-sorts on norOrdinamentoUno.
            dvApp = New DataView(ClassMain.dlModulo.dsModulo.Tables("Norme"), strFilter, "norUnicei,norEn,norIso,norNumero,norRevisione", DataViewRowState.CurrentRows)

            dvArchivioNorme = dvApp
            ' Setting DataSource raises InitializeRow for each row, which fills
            ' norRiferimentoCompleto.
            grdArchivioNorme.DataSource = dvApp

        Catch ex As Exception

        End Try



    End Sub

    Private Sub AggiungiNorme()
        ' Cleared first, so a call that exits early leaves empty strings rather than a previous
        ' pick.
        ResetEleArchivioNorme()

        'Dim ora logica
        If grdArchivioNorme.Rows.VisibleRowCount < 1 Then
            Exit Sub
        End If

        'Dim ora grafica
        If Not (grdArchivioNorme.ActiveRow Is Nothing) Then

            'Riferimento norma
            ClassMain.eleArchivioNorme.anRiferimento = grdArchivioNorme.ActiveRow.Cells("norRiferimentoCompleto").Value.ToString()
            ClassMain.eleArchivioNorme.anTitolo = grdArchivioNorme.ActiveRow.Cells("norTitolo").Value.ToString()

            'Tipo norma
            ClassMain.eleArchivioNorme.anTipo = grdArchivioNorme.ActiveRow.Cells("norTipoNorma").Value.ToString()


            ClassMain.AppStato.norId = -2 ' Serve solo ad ottenere un ritorno non zero e non sept
            ' A plain close through btnChiudi leaves norId at 0, so the caller can tell it apart
            ' from a pick.
            Me.Close()
        End If
    End Sub

    Private Sub ResetEleArchivioNorme()
        ClassMain.eleArchivioNorme.anRiferimento = ""
        ClassMain.eleArchivioNorme.anTitolo = ""
        ClassMain.eleArchivioNorme.anTipo = ""
    End Sub

    Private Sub ResetEleAnteprimaNorme()
        ClassMain.eleAnteprimaNorme.anUnicei = ""
        ClassMain.eleAnteprimaNorme.anEn = ""
        ClassMain.eleAnteprimaNorme.anIso = ""
        ClassMain.eleAnteprimaNorme.anNumero = ""
        ClassMain.eleAnteprimaNorme.anRevisione = ""
    End Sub

    Private Sub FiltroArchivio()
        Try
            ' The filter dialog reads and writes the shared filtroArchivioTesto. The text specific
            ' to this archive is copied in before the dialog and copied back after. The action is
            ' cleared so that closing the dialog without a choice leaves it empty.
            ClassMain.AppStato.filtroArchivioTesto = ClassMain.AppStato.filtroArchivioNormeTesto
            ClassMain.AppStato.filtroArchivioAzione = ""
            Dim filtroForm As New FrmFiltroNorme
            filtroForm.ShowDialog()
            ' Modal forms are not disposed on close, so this is done explicitly.
            filtroForm.Dispose()
            'Applica filtro
            ClassMain.AppStato.filtroArchivioNormeTesto = ClassMain.AppStato.filtroArchivioTesto
            ' Mantiene descrizione del filtro precedentemente applicata
            If ClassMain.AppStato.filtroArchivioAzione = "" Then

            End If
            ' Case-insensitive. "OK" applies the text, "TUTTI" removes all filters, and any other
            ' value keeps the current filter.
            If UCase(ClassMain.AppStato.filtroArchivioAzione) = UCase("OK") Then
                ApplicaFiltro(ClassMain.AppStato.filtroArchivioTesto)
            End If
            ' Toglie filtro precedentemente applicato
            If UCase(ClassMain.AppStato.filtroArchivioAzione) = UCase("TUTTI") Then
                AnnullaFiltro()
            End If

        Catch ex As Exception
            ' Niente gestione errori in questo modulo
        End Try

    End Sub

    ' Sposta la selezione sulla prima riga del grid
    Private Sub SelezionePrimaRiga()
        Try
            ' HiddenResolved includes rows hidden by column filters, so this finds the first row
            ' that is actually shown.
            If Me.grdArchivioNorme.Rows.VisibleRowCount > 0 Then
                Dim objRow As UltraGridRow
                For Each objRigaVisibile As UltraGridRow In Me.grdArchivioNorme.Rows
                    If Not objRigaVisibile.HiddenResolved Then
                        objRow = objRigaVisibile
                        Exit For
                    End If
                Next
                Me.grdArchivioNorme.ActiveRow = objRow
                objRow.Selected = True
            End If
        Catch ex As Exception
            ' Niente gestione errori in questo modulo
        End Try

    End Sub

    ' Cancella il filtro delle colonne del Grid
    Private Sub AnnullaFiltro()
        Try
            ' Clears every column filter on band 0, not only the one ApplicaFiltro sets.
            Me.grdArchivioNorme.DisplayLayout.Bands(0).ColumnFilters.ClearAllFilters()
            SelezionePrimaRiga()
        Catch ex As Exception
            ' Niente gestione errori in questo modulo
        End Try

    End Sub


    ' Elimina il filtro e ne applica uno nuovo con testo passato come parametro
    Private Sub ApplicaFiltro(ByVal testo As String)

        Try

            ' Empty text changes nothing, so "OK" with a blank text keeps whatever filter was
            ' active.
            If testo <> "" Then
                Me.grdArchivioNorme.DisplayLayout.Bands(0).ColumnFilters.ClearAllFilters()

                Dim fc As New Infragistics.Win.UltraWinGrid.FilterCondition()

                fc.CompareValue = testo
                ' Substring match. For example, "123" keeps a row whose reference is "X Y 123 Rev.
                ' (2)".
                fc.ComparisionOperator = FilterComparisionOperator.Contains

                ' Filters the computed column, so the match covers every reference part at once.
                Dim filter As Infragistics.Win.UltraWinGrid.ColumnFilter = Me.grdArchivioNorme.DisplayLayout.Bands(0).ColumnFilters("norRiferimentoCompleto")

                filter.FilterConditions.Add(fc)

                SelezionePrimaRiga()

            End If

        Catch ex As Exception
            ' Niente gestione errori in questo modulo
        End Try

    End Sub

    ''' <summary>
    ''' Copies the five raw components of the active row into eleAnteprimaNorme for the preview
    ''' dialog, then shows it modally. Nothing opens when no rows are visible or no row is active.
    ''' </summary>
    Private Sub AnteprimaNorma()
        Try
            ' Cleared first, so an early exit leaves empty components rather than values from an
            ' earlier preview.
            ResetEleAnteprimaNorme()

            'Dim ora logica
            If grdArchivioNorme.Rows.VisibleRowCount < 1 Then
                Exit Sub
            End If


            'Dim ora grafica
            If Not (grdArchivioNorme.ActiveRow Is Nothing) Then

                'Componenti norma
                ClassMain.eleAnteprimaNorme.anUnicei = grdArchivioNorme.ActiveRow.Cells("norUniCei").Value.ToString()
                ClassMain.eleAnteprimaNorme.anEn = grdArchivioNorme.ActiveRow.Cells("norEn").Value.ToString()
                ClassMain.eleAnteprimaNorme.anIso = grdArchivioNorme.ActiveRow.Cells("norIso").Value.ToString()
                ClassMain.eleAnteprimaNorme.anNumero = grdArchivioNorme.ActiveRow.Cells("norNumero").Value.ToString()
                ClassMain.eleAnteprimaNorme.anRevisione = grdArchivioNorme.ActiveRow.Cells("norRevisione").Value.ToString()

            Else
                Exit Sub
            End If

            Dim anteprimaFormNorme As New FrmAnteprimaNorme

            anteprimaFormNorme.ShowDialog()
            anteprimaFormNorme.Dispose()


        Catch ex As Exception
            ' Niente gestione errori in questo modulo
        End Try

    End Sub ' Fine sub
#End Region

End Class
