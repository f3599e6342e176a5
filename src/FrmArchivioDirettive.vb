Imports Infragistics.Win.UltraWinGrid

Public Class FrmArchivioDirettive
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim dvArchivioDirettive As DataView

    Private Sub FrmArchivioDirettive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Controllo Risoluzione Video 
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)
        ' Imposto la posizione della Form
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)
        ' Imposto il tipo di carattere della griglia
        Dim cf As Font = CynoRo.ClassMain.CreaFontdaPreferenze()

        grdArchivioDirettive.Font = cf

        'Imposto dirId = 0 (Id Norma Testuale in contesto norma
        CynoRo.ClassMain.AppStato.dirId = 0

        dvArchivioDirettive = New DataView()

        ' Binding must come before the next lines, which look up the sort columns on band 0.
        MostraDirettive()

        ' Nascondo le Colonne usate x definire l'ordinamento
        grdArchivioDirettive.DisplayLayout.Bands(0).Columns.Item("norOrdinamentoUno").Hidden = True
        grdArchivioDirettive.DisplayLayout.Bands(0).Columns.Item("norOrdinamentoDue").Hidden = True
        grdArchivioDirettive.DisplayLayout.Bands(0).Columns.Item("norOrdinamentoTre").Hidden = True

        ' Clearing first leaves norOrdinamentoUno, ascending, as the only grid sort. The grid
        ' order then follows this hidden column rather than the DataView sort string.
        grdArchivioDirettive.DisplayLayout.Bands(0).SortedColumns.Clear()
        grdArchivioDirettive.DisplayLayout.Bands(0).SortedColumns.Add("norOrdinamentoUno", False)


        'Seleziono la prima riga della Griglia Archivio Direttive
        If grdArchivioDirettive.Rows.Count > 0 Then
            Dim rigagrdArchivioDirettive As UltraGridRow
            rigagrdArchivioDirettive = grdArchivioDirettive.Rows(0)
            grdArchivioDirettive.ActiveRow = rigagrdArchivioDirettive
            rigagrdArchivioDirettive.Selected = True
        End If

    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        ' Mi reco nel Dettaglio della Norma per aggiungere una nuova Direttiva
        AggiungiDirettive()
    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        'Chiudo la Form
        CynoRo.ClassMain.AppStato.dirId = 0
        Me.Close()
    End Sub

    Private Sub grdArchivioDirettive_AfterRowActivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdArchivioDirettive.AfterRowActivate
        ' Keeps the selection in step with the active row when the user moves by keyboard.
        grdArchivioDirettive.ActiveRow.Selected = True
    End Sub

    Private Sub grdArchivioDirettive_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles grdArchivioDirettive.InitializeRow
        ' norRiferimentoCompleto is filled row by row as the grid initializes it. The reference
        ' filter and the value handed back on a pick both read this cell, so it must be set here.
        ' A missing column is swallowed.
        Try
            ' Valorizzo la colonna norRiferimentoCompleto con i riferimenti della Direttiva
            e.Row.Cells("norRiferimentoCompleto").Value = CreaTitoloDirettiva(e.Row.Cells("norUnicei").Text, e.Row.Cells("norEn").Text, e.Row.Cells("norIso").Text, e.Row.Cells("norNumero").Text, e.Row.Cells("norRevisione").Text)

        Catch ex As Exception
            ' Se la colonna norRiferimentoCompleto non esiste, ignoro la gestione.
        End Try

    End Sub

    Private Sub grdArchivioDirettive_DoubleClickRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdArchivioDirettive.DoubleClickRow
        AggiungiDirettive()
    End Sub

    Private Sub tbarArchivio_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarArchivio.ButtonClick
        ' The separator buttons carry no Tag and fall through both cases.
        Select Case e.Button.Tag
            Case "btnFiltro"
                FiltroArchivio()

            Case "btnAnteprima"
                AnteprimaNorma()
        End Select
    End Sub

    ''' <summary>
    ''' Joins the non-empty parts with single spaces and trims the trailing one. Example: "A", "",
    ''' "B", "12", "3" gives "A B 12 Rev. (3)". All empty gives "".
    ''' </summary>
    Private Function CreaTitoloDirettiva(ByVal unicei As String, ByVal en As String, ByVal iso As String, ByVal numero As String, ByVal revisione As String) As String
        'Crea il Titolo della Direttiva concatenando
        ' i riferimenti non vuoti.
        Dim res As String = ""

        Try

            If unicei <> "" Then res &= unicei & " "
            If en <> "" Then res &= en & " "
            If iso <> "" Then res &= iso & " "
            If numero <> "" Then res &= numero & " "
            If revisione <> "" Then res &= "Rev. (" & revisione & ")"
            res = res.Trim()
        Catch ex As Exception
            ' If the join throws, the bare number is used as the reference.
            res = numero
        End Try

        Return res
    End Function

    Private Sub MostraDirettive()
        'Mosta le dirrettive definite nella Griglia della Form
        Try

            ' Only rows with norTipoNorma 'U' are listed, so adTipo handed back on a pick is
            ' always taken from one of these rows.
            Dim strfilter As String = "norTipoNorma = 'U'"

            Dim strSort As String = "norUnicei,norEn,norIso,norNumero,norRevisione"
            Dim dv As DataView = New DataView(CynoRo.ClassMain.dlModulo.dsModulo.Tables("Norme"), strfilter, strSort, DataViewRowState.CurrentRows)
            dvArchivioDirettive = dv


            grdArchivioDirettive.DataSource = dv


        Catch ex As Exception

        End Try
    End Sub

    Private Sub AggiungiDirettive()
        ' Mi reco nel Dettaglio della Norma Contestuale ad Aggiungere la Direttiva selezionata in Archivio Direttive
        Me.ResetEleArchivioDirettive()

        ' Se non ci sono più di 0 Righe , esco dalla Sub.
        If grdArchivioDirettive.Rows.VisibleRowCount < 1 Then
            Exit Sub
        End If

        Dim riga As UltraGridRow
        ' Recupero la Riga Attiva
        riga = grdArchivioDirettive.ActiveRow

        If Not riga Is Nothing Then

            ' Ho individuato la riga attiva
            ClassMain.eleArchivioDirettive.adRiferimento = grdArchivioDirettive.ActiveRow.Cells.Item("norRiferimentoCompleto").Value.ToString
            ClassMain.eleArchivioDirettive.adTitolo = grdArchivioDirettive.ActiveRow.Cells.Item("norTitolo").Value.ToString
            ClassMain.eleArchivioDirettive.adTipo = grdArchivioDirettive.ActiveRow.Cells.Item("norTipoNorma").Value.ToString

            ' -2 is set only here, after a row was picked; load and Chiudi leave dirId at 0, so
            ' the caller can tell a pick from a plain close.
            CynoRo.ClassMain.AppStato.dirId = -2
            Me.Close()
        End If
    End Sub

    Private Sub ResetEleArchivioDirettive()
        ' Azzero la Classe eleArchivioDirettive
        ClassMain.eleArchivioDirettive.adRiferimento = ""

        ClassMain.eleArchivioDirettive.adTitolo = ""
        ClassMain.eleArchivioDirettive.adTipo = ""
    End Sub

    Private Sub ResetEleAnteprimaNorme()
        ClassMain.eleAnteprimaNorme.anUnicei = ""
        ClassMain.eleAnteprimaNorme.anEn = ""
        ClassMain.eleAnteprimaNorme.anIso = ""
        ClassMain.eleAnteprimaNorme.anNumero = ""
        ClassMain.eleAnteprimaNorme.anRevisione = ""
    End Sub

    Private Sub FiltroArchivio()
        'Applica un filtro razionale su una Colonna
        Try

            ' Assegno all'Appstato.filtroArchivio_Testo il contenuto dell'Appstato.filtroArchiviDirettivesTesto
            CynoRo.ClassMain.AppStato.filtroArchivioTesto = CynoRo.ClassMain.AppStato.filtroArchivioDirettiveTesto

            ' Reset so an action left from an earlier use of the dialog is not applied again. Left
            ' empty, the grid is unchanged.
            CynoRo.ClassMain.AppStato.filtroArchivioAzione = ""

            Dim formFiltroArchivio As CynoRo.FrmFiltroNorme
            formFiltroArchivio = New CynoRo.FrmFiltroNorme()
            formFiltroArchivio.ShowDialog()
            formFiltroArchivio.Dispose()

            ' Riassegno all'Appstato.filtroArchiviDirettivesTesto il contenuto dell'Appstato.filtroArchivio_Testo
            CynoRo.ClassMain.AppStato.filtroArchivioDirettiveTesto = CynoRo.ClassMain.AppStato.filtroArchivioTesto

            If CynoRo.ClassMain.AppStato.filtroArchivioAzione = "" Then
            End If

            ' Actions are compared without regard to case.
            If UCase(CynoRo.ClassMain.AppStato.filtroArchivioAzione) = UCase("OK") Then
                ApplicaFiltro(CynoRo.ClassMain.AppStato.filtroArchivioTesto)
            End If

            If UCase(CynoRo.ClassMain.AppStato.filtroArchivioAzione) = UCase("TUTTI") Then
                AnnullaFiltro()
            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub SelezionePrimaRiga()
        Try
            ' Runs only when at least one row survives the filter.
            If grdArchivioDirettive.Rows.VisibleRowCount > 0 Then
                Dim rigaActive As Infragistics.Win.UltraWinGrid.UltraGridRow = Nothing
                For Each rigaVisibile As Infragistics.Win.UltraWinGrid.UltraGridRow In grdArchivioDirettive.Rows
                    If Not rigaVisibile.HiddenResolved Then
                        rigaActive = rigaVisibile
                        Exit For
                    End If
                Next
                grdArchivioDirettive.ActiveRow = rigaActive
                rigaActive.Selected = True
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub AnnullaFiltro()
        'Annulla i filtri sulle Colonne
        Try

            ' Annullo The Filter Condition
            grdArchivioDirettive.DisplayLayout.Bands(0).ColumnFilters.ClearAllFilters()
            'Seleziono la prima riga
            SelezionePrimaRiga()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ApplicaFiltro(ByVal testo As String)
        'Applica un filtro razionale su una Colonna
        Try

            ' Empty text keeps whatever filter is already applied.
            If testo <> "" Then
                ' Sovrascrivo The Filter Condition
                grdArchivioDirettive.DisplayLayout.Bands(0).ColumnFilters.ClearAllFilters()
                Dim nuovaFilter As New FilterCondition()

                nuovaFilter.CompareValue = testo
                nuovaFilter.ComparisionOperator = Infragistics.Win.UltraWinGrid.FilterComparisionOperator.Contains

                Dim columnFilter As Infragistics.Win.UltraWinGrid.ColumnFilter = grdArchivioDirettive.DisplayLayout.Bands(0).ColumnFilters("norRiferimentoCompleto")
                columnFilter.FilterConditions.Add(nuovaFilter)
                'Seleziono la prima riga
                SelezionePrimaRiga()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub AnteprimaNorma()
        Try

            'Azzero la Classe eleAnteprimaNorme
            Me.ResetEleAnteprimaNorme()

            ' Se non ci sono righe visibili, esco dalla Sub.
            If grdArchivioDirettive.Rows.VisibleRowCount < 1 Then
                Exit Sub
            End If

            Dim riga As UltraGridRow

            ' Recupero la Riga Attiva
            riga = grdArchivioDirettive.ActiveRow

            If Not riga Is Nothing Then
                ' Ho individuato la riga attiva

                ClassMain.eleAnteprimaNorme.anUnicei = grdArchivioDirettive.ActiveRow.Cells.Item("norUniCei").Value.ToString
                ClassMain.eleAnteprimaNorme.anEn = grdArchivioDirettive.ActiveRow.Cells.Item("norEn").Value.ToString
                ClassMain.eleAnteprimaNorme.anIso = grdArchivioDirettive.ActiveRow.Cells.Item("norIso").Value.ToString
                ClassMain.eleAnteprimaNorme.anNumero = grdArchivioDirettive.ActiveRow.Cells.Item("norNumero").Value.ToString
                ClassMain.eleAnteprimaNorme.anRevisione = grdArchivioDirettive.ActiveRow.Cells.Item("norRevisione").Value.ToString
            Else
                ' Non ho selezionato niente....rimane Unicei con blank.
                Exit Sub

            End If

            Dim fFormAnteprimaNorme As FrmAnteprimaNorme
            fFormAnteprimaNorme = New FrmAnteprimaNorme()
            fFormAnteprimaNorme.ShowDialog()
            fFormAnteprimaNorme.Dispose()

        Catch ex As Exception

        End Try
    End Sub
End Class
