' Lists the attachments from the "Allegati" table for the currently selected element and lets the
' user pick one. MostraAllegati filters the rows by the element's eleComma value, orders them by
' alOrdine and binds them to the grid. A pick, made with the add button or by double-clicking a
' row, copies that row into the shared ClassMain.eleArchivioAllegati and sets AppStato.ftaId to -2
' before closing. Closing with the close button leaves ftaId at 0, so the two outcomes can be told
' apart.
Option Strict Off

Partial Public Class FrmArchivioFtAllegati

    Dim dvArchivioAllegati As DataView

    Private Sub FrmArchivioFtAllegati_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ridimensiona la maschera
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)

        'Si usano Left e Top al posto
        'del CenterToScreen che non funziona bene.
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        'legge il font da usare e lo assegna alla maschera
        Dim frmFont As Font = ClassMain.CreaFontdaPreferenze()

        Me.grdArchivioAllegatiFt.Font = frmFont

        'in questo modo nulla e' selezionato
        ClassMain.AppStato.ftaId = 0

        ' An empty view keeps the field non-null even if MostraAllegati fails, because that method
        ' swallows its exceptions.
        dvArchivioAllegati = New DataView

        'mostra la grid degli Allegati 
        MostraAllegati()

    End Sub

    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        Call AggiungiAllegato()
    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        'in questo modo nulla e' selezionato
        ClassMain.AppStato.ftaId = 0
        Me.Close()
    End Sub

    Private Sub grdArchivioAllegatiFt_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdArchivioAllegatiFt.AfterRowActivate
        'seleziona la riga
        Me.grdArchivioAllegatiFt.ActiveRow.Selected = True
    End Sub

    Private Sub grdArchivioAllegatiFt_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdArchivioAllegatiFt.DoubleClickRow
        Call AggiungiAllegato()
    End Sub
    Private Sub MostraAllegati()

        '--carica i dati sugli allegati dall'archivio
        Dim sFiltro As String

        ' Any error is discarded, so the grid simply shows no rows.
        Try

            ' Doubling single quotes keeps the RowFilter literal valid; for example, O'Neil
            ' becomes comCodice = 'O''Neil'.
            sFiltro = "comCodice = '" & Replace(ClassMain.ElementoSelezionato.eleComma, "'", "''") & "'"
            ' CurrentRows excludes deleted rows.
            dvArchivioAllegati = New DataView(ClassMain.dlModulo.dsModulo.Tables("Allegati"), _
                                              sFiltro, "alOrdine", DataViewRowState.CurrentRows)

            Me.grdArchivioAllegatiFt.DataSource = dvArchivioAllegati


        Catch ex As Exception

        End Try

    End Sub
    Private Sub AggiungiAllegato()
        '--riempie la eleArchivioAllegati richiesta dal chiamante

        'azzera eleArchivioAllegati
        Call ResetEleArchivioAllegati()

        ' The fields were already cleared, so an empty grid returns blank values and leaves ftaId
        ' unchanged.
        If Me.grdArchivioAllegatiFt.Rows.Count < 1 Then Exit Sub

        If Not Me.grdArchivioAllegatiFt.ActiveRow Is Nothing Then

            'carica i dati del record selezionato
            ClassMain.eleArchivioAllegati.aaNumero = Me.grdArchivioAllegatiFt.ActiveRow.Cells("alNumero").Value.ToString

            ' A DBNull cell becomes "" through ToString.
            ClassMain.eleArchivioAllegati.aaDenominazione = Me.grdArchivioAllegatiFt.ActiveRow.Cells("alDenominazione").Value.ToString

            ' The grid has no source for these two fields, so they are always blank.
            ClassMain.eleArchivioAllegati.aaIdentificativo = ""

            ClassMain.eleArchivioAllegati.aaCollocazione = ""

            ClassMain.eleArchivioAllegati.aaContenuto = Me.grdArchivioAllegatiFt.ActiveRow.Cells("alContenuto").Value.ToString

            ' The value -2 marks that a row was chosen, as opposed to 0 for no selection.
            ClassMain.AppStato.ftaId = -2

            Me.Close()

        End If

    End Sub
    Private Sub ResetEleArchivioAllegati()
        'azzera eleArchivioAllegati (variabile globale)
        ClassMain.eleArchivioAllegati.aaCollocazione = ""

        ClassMain.eleArchivioAllegati.aaContenuto = ""

        ClassMain.eleArchivioAllegati.aaDenominazione = ""

        ClassMain.eleArchivioAllegati.aaIdentificativo = ""

        ClassMain.eleArchivioAllegati.aaNumero = ""

    End Sub

End Class
