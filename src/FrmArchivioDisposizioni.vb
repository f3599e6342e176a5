' Shows the rows of the shared "Norme" table whose norTipoNorma is 'L' in a grid and lets the user
' pick one, by button or by double-clicking. The pick is handed back through shared state rather
' than a return value: the reference, title and type go into ClassMain.eleArchivioDisposizioni,
' and ClassMain.AppStato.disId becomes -2 before the form closes. Load and Chiudi set disId to 0
' instead. The toolbar opens two modal dialogs: a text filter, which exchanges its text and chosen
' action through AppStato fields, and a preview, which is fed through ClassMain.eleAnteprimaNorme.
#Region "Imports"
Imports Infragistics.Win.UltraWinGrid
#End Region

Public Class FrmArchivioDisposizioni
    Inherits System.Windows.Forms.Form

#Region "Dichiarazioni"
    ''' <summary>
    ''' Holds the view that MostraDisposizioni binds to the grid.
    ''' </summary>
    Dim dvArchivioDisposizioni As DataView
#End Region

    ''' <summary>
    ''' The form takes its size and position from the saved preferences. The data must be bound
    ''' before the column and sort steps below, because the band's columns come from the data
    ''' source.
    ''' </summary>
    Private Sub FrmArchivioDisposizioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)
        Dim fNuovo As Font = ClassMain.CreaFontdaPreferenze()
        Me.grdArchivioDisposizioni.Font = fNuovo
        ' Starts at 0, so closing the form without a pick leaves disId at 0.
        ClassMain.AppStato.disId = 0
        dvArchivioDisposizioni = New DataView
        Call MostraDisposizioni()
        Me.grdArchivioDisposizioni.DisplayLayout.Bands(0).Columns("norOrdinamentoUno").Hidden = True
        Me.grdArchivioDisposizioni.DisplayLayout.Bands(0).Columns("norOrdinamentoDue").Hidden = True
        Me.grdArchivioDisposizioni.DisplayLayout.Bands(0).Columns("norOrdinamentoTre").Hidden = True
        ' Display order comes from norOrdinamentoUno, ascending (False means not descending),
        ' rather than from the DataView sort.
        Me.grdArchivioDisposizioni.DisplayLayout.Bands(0).SortedColumns.Clear()
        Me.grdArchivioDisposizioni.DisplayLayout.Bands(0).SortedColumns.Add("norOrdinamentoUno", False)
        Dim rigaCorrente As UltraGridRow
        ' The first row is activated and selected only when the grid has rows.
        If Me.grdArchivioDisposizioni.Rows.Count > 0 Then
            rigaCorrente = Me.grdArchivioDisposizioni.Rows(0)
            Me.grdArchivioDisposizioni.ActiveRow = rigaCorrente
            rigaCorrente.Selected = True
        End If
    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        AggiungiDisposizioni()
    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        ClassMain.AppStato.disId = 0
        Me.Close()
    End Sub

#Region "UltraGrid"
    ''' <summary>
    ''' Keeps the highlighted selection in step with the active row, including rows activated from
    ''' code.
    ''' </summary>
    Private Sub grdArchivioDisposizioni_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdArchivioDisposizioni.AfterRowActivate
        Me.grdArchivioDisposizioni.ActiveRow.Selected = True
    End Sub
    ''' <summary>
    ''' Fills the computed reference cell for each row. For example, unicei "UNI", numero "123" and
    ''' revisione "2" give "UNI 123 Rev. (2)". ApplicaFiltro searches this value and
    ''' AggiungiDisposizioni returns it. Errors are swallowed, so the cell then keeps its previous
    ''' value.
    ''' </summary>
    Private Sub grdArchivioDisposizioni_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles grdArchivioDisposizioni.InitializeRow
        Try
            e.Row.Cells("norRiferimentoCompleto").Value = CreaTitoloDisposizione(e.Row.Cells("norUnicei").Text, e.Row.Cells("norEn").Text, e.Row.Cells("norIso").Text, e.Row.Cells("norNumero").Text, e.Row.Cells("norRevisione").Text)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub grdArchivioDisposizioni_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdArchivioDisposizioni.DoubleClickRow
        AggiungiDisposizioni()
    End Sub

#End Region

#Region "Toolbar"
    ''' <summary>
    ''' Buttons are matched by their Tag string; any other tag does nothing.
    ''' </summary>
    Private Sub tbarArchivio_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarArchivio.ButtonClick
        Select Case e.Button.Tag
            Case "btnFiltro"
                FiltroArchivio()

            Case "btnAnteprima"
                AnteprimaNorma()
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' Joins the non-empty parts with single spaces and appends the revision as "Rev. (x)". Trim
    ''' removes the trailing space left when revisione is empty, so ("", "EN 1", "", "", "") gives
    ''' "EN 1", and five empty strings give "". If an exception occurs, numero is returned alone.
    ''' </summary>
    Private Function CreaTitoloDisposizione(ByVal unicei As String, ByVal en As String, ByVal iso As String, ByVal numero As String, ByVal revisione As String) As String
        Dim tmp As String = ""
        Try
            If unicei <> "" Then tmp = tmp & unicei & " "
            If en <> "" Then tmp = tmp & en & " "
            If iso <> "" Then tmp = tmp & iso & " "
            If numero <> "" Then tmp = tmp & numero & " "
            If revisione <> "" Then tmp = tmp & "Rev. (" & revisione & ")"
            tmp = tmp.Trim
        Catch ex As Exception
            tmp = numero
        End Try
        Return tmp
    End Function

#Region "Funzioni procedura"

    ''' <summary>
    ''' Builds a view over the shared dataset's "Norme" table that keeps current rows only, with the
    ''' row filter and a five-column sort. Errors are swallowed and leave the grid without a new
    ''' source.
    ''' </summary>
    Private Sub MostraDisposizioni()
        Try
            Dim dvDisposizioni As DataView
            Dim filtri As String = "norTipoNorma = 'L'"
            dvDisposizioni = New DataView(ClassMain.dlModulo.dsModulo.Tables("Norme"), filtri, "norUnicei,norEn,norIso,norNumero,norRevisione", DataViewRowState.CurrentRows)
            dvArchivioDisposizioni = dvDisposizioni
            grdArchivioDisposizioni.DataSource = dvDisposizioni
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The output fields are cleared first, so an abandoned pick leaves empty strings. The form
    ''' then requires at least one visible row and an active row. Only then are the three fields
    ''' written, disId set to -2 and the form closed.
    ''' </summary>
    Private Sub AggiungiDisposizioni()
        ResetEleArchivioDisposizioni()
        If Me.grdArchivioDisposizioni.Rows.VisibleRowCount < 1 Then Exit Sub
        If Not (Me.grdArchivioDisposizioni.ActiveRow Is Nothing) Then
            ClassMain.eleArchivioDisposizioni.adRiferimento = (Me.grdArchivioDisposizioni.ActiveRow.Cells("norRiferimentoCompleto").Value).ToString
            ClassMain.eleArchivioDisposizioni.adTitolo = (Me.grdArchivioDisposizioni.ActiveRow.Cells("norTitolo").Value).ToString
            ClassMain.eleArchivioDisposizioni.adTipo = (Me.grdArchivioDisposizioni.ActiveRow.Cells("norTipoNorma").Value).ToString
            ClassMain.AppStato.disId = -2
            Me.Close()
        End If
    End Sub

    Private Sub ResetEleArchivioDisposizioni()
        ClassMain.eleArchivioDisposizioni.adRiferimento = ""
        ClassMain.eleArchivioDisposizioni.adTitolo = ""
        ClassMain.eleArchivioDisposizioni.adTipo = ""
    End Sub

    ''' <summary>
    ''' Clears the preview fields so that values from an earlier preview do not carry over.
    ''' </summary>
    Private Sub ResetEleAnteprimaNorme()
        ClassMain.eleAnteprimaNorme.anUnicei = ""
        ClassMain.eleAnteprimaNorme.anEn = ""
        ClassMain.eleAnteprimaNorme.anIso = ""
        ClassMain.eleAnteprimaNorme.anNumero = ""
        ClassMain.eleAnteprimaNorme.anRevisione = ""
    End Sub

    ''' <summary>
    ''' Loads this archive's last filter text into the shared filter fields, clears the action, and
    ''' shows FrmFiltroNorme modally. The dialog's text is saved back whatever the outcome. The
    ''' action is compared case-insensitively: "OK" applies the text, "TUTTI" clears all filters,
    ''' and any other value leaves the grid unchanged.
    ''' </summary>
    Private Sub FiltroArchivio()
        Try
            ClassMain.AppStato.filtroArchivioTesto = ClassMain.AppStato.filtroArchivioDisposizioniTesto
            ClassMain.AppStato.filtroArchivioAzione = ""
            Dim frmFiltro As FrmFiltroNorme
            frmFiltro = New FrmFiltroNorme
            frmFiltro.ShowDialog()
            ' ShowDialog does not dispose the form when it closes, so it is disposed here.
            frmFiltro.Dispose()
            ClassMain.AppStato.filtroArchivioDisposizioniTesto = ClassMain.AppStato.filtroArchivioTesto
            If UCase(ClassMain.AppStato.filtroArchivioAzione) = UCase("OK") Then
                Call ApplicaFiltro(ClassMain.AppStato.filtroArchivioTesto)
            End If
            If UCase(ClassMain.AppStato.filtroArchivioAzione) = UCase("TUTTI") Then
                Call AnnullaFiltro()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' After filtering, the rows are walked in order and the first one not hidden by a filter
    ''' (HiddenResolved) is activated and selected.
    ''' </summary>
    Private Sub SelezionePrimaRiga()
        Try
            If Me.grdArchivioDisposizioni.Rows.VisibleRowCount > 0 Then
                Dim rigaCorrente As UltraGridRow = Nothing
                For Each rigaVisibile As UltraGridRow In Me.grdArchivioDisposizioni.Rows
                    If Not rigaVisibile.HiddenResolved Then
                        rigaCorrente = rigaVisibile
                        Exit For
                    End If
                Next
                Me.grdArchivioDisposizioni.ActiveRow = rigaCorrente
                rigaCorrente.Selected = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub AnnullaFiltro()
        Try
            Me.grdArchivioDisposizioni.DisplayLayout.Bands(0).ColumnFilters.ClearAllFilters()
            SelezionePrimaRiga()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Empty text does nothing. Otherwise existing filters are cleared and a single Contains
    ''' condition is placed on norRiferimentoCompleto, so "123" matches "UNI 123 Rev. (2)".
    ''' </summary>
    Private Sub ApplicaFiltro(ByVal testo As String)
        Try
            If testo <> "" Then
                Me.grdArchivioDisposizioni.DisplayLayout.Bands(0).ColumnFilters.ClearAllFilters()
                Dim cFiltro As FilterCondition
                cFiltro = New FilterCondition
                cFiltro.CompareValue = testo
                cFiltro.ComparisionOperator = FilterComparisionOperator.Contains
                Dim colFiltro As ColumnFilter
                colFiltro = Me.grdArchivioDisposizioni.DisplayLayout.Bands(0).ColumnFilters("norRiferimentoCompleto")
                colFiltro.FilterConditions.Add(cFiltro)
                SelezionePrimaRiga()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies five source fields of the active row into eleAnteprimaNorme and opens
    ''' FrmAnteprimaNorme modally. If there is no visible row or no active row, the fields stay
    ''' empty and no dialog opens.
    ''' </summary>
    Private Sub AnteprimaNorma()
        Try
            ResetEleAnteprimaNorme()
            If Me.grdArchivioDisposizioni.Rows.VisibleRowCount < 1 Then Exit Sub
            If Not (Me.grdArchivioDisposizioni.ActiveRow Is Nothing) Then
                ClassMain.eleAnteprimaNorme.anUnicei = (Me.grdArchivioDisposizioni.ActiveRow.Cells("norUniCei").Value).ToString
                ClassMain.eleAnteprimaNorme.anEn = (Me.grdArchivioDisposizioni.ActiveRow.Cells("norEn").Value).ToString
                ClassMain.eleAnteprimaNorme.anIso = (Me.grdArchivioDisposizioni.ActiveRow.Cells("norIso").Value).ToString
                ClassMain.eleAnteprimaNorme.anNumero = (Me.grdArchivioDisposizioni.ActiveRow.Cells("norNumero").Value).ToString
                ClassMain.eleAnteprimaNorme.anRevisione = (Me.grdArchivioDisposizioni.ActiveRow.Cells("norRevisione").Value).ToString
            Else
                Exit Sub
            End If
            Dim frmAnt As FrmAnteprimaNorme
            frmAnt = New FrmAnteprimaNorme
            frmAnt.ShowDialog()
            frmAnt.Dispose()
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
