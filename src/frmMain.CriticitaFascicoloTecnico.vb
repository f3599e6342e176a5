' Manages several tabs of the main form: the images and aids grids, the critical issues
' (criticità) list and grid, and the summary (riepilogo) and evaluation (valutazione) tabs of the
' technical file (fascicolo tecnico). Each Carica method clears one typed table in
' ClassMain.dlSalvataggio.dsSalvataggio and refills it through an adapter whose comCodice
' parameter is ClassMain.ElementoSelezionato.eleComma. The matching Mostra method then binds that
' table to a grid or builds list items from it, so loading must come first. Edits pass the record
' id to a modal dialog through ClassMain.AppStato: -1 for a new record, the active row's id for an
' existing one. Afterwards the code reads the id back to reselect and resize the row.
Imports System.IO

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinTabControl

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Immagini "


    ''' <summary>
    ''' Opens the folder of the active image row instead of the image. The real path is rebuilt by
    ''' ClassMain.ComponiLinkReale from the file name cell, the stored path cell and the save file's
    ''' directory. If it comes back empty nothing happens, and any exception is caught and dropped.
    ''' </summary>
    Private Sub ApriCartellaArImmagini()
        Try
            ' The row count is checked before ActiveRow is read, so an empty grid exits before any
            ' cell access.
            If Me.grdImmaginiAr.Rows.Count < 1 Then Exit Sub
            If Not Me.grdImmaginiAr.ActiveRow Is Nothing Then
                Dim percorsoReale As String 'la path delle immagini in VisualFascicoloTecnico.xml può non essere quella reale in certe versioni allora si usa ComponiLinkReale per averla aggiornata
                Dim nomeFileImg As String = Me.grdImmaginiAr.ActiveRow.Cells("ariFile").Value.ToString
                Dim possibilePercorsoFileImg As String = Me.grdImmaginiAr.ActiveRow.Cells("ariPercorso").Value.ToString
                Dim percorsoFileXml As String = ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio
                percorsoReale = ClassMain.ComponiLinkReale(nomeFileImg, possibilePercorsoFileImg, percorsoFileXml) 'tiene conto delle diverse possibili configurazioni e della possibilità di trovarsi in modalità esclusiva
                If percorsoReale <> "" Then
                    'accade che l'immagine non viene caricata dal .xml quindi non viene visualizzata allora si lancia la cartella contenitore
                    ClassMain.LanciaCartella(ClassMain.ScorporaFilePercorso(percorsoReale, 2))
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Activates the top-level row whose ariId equals the argument, scanning every row in order.
    ''' Ids of 0 or below leave the current selection unchanged. The loop does not stop at a match,
    ''' so with duplicate ids the last matching row ends up active. A null ariId cell makes CInt
    ''' throw, and the exception ends the scan silently.
    ''' </summary>
    Private Sub SelezionaRigaImmaginiAr(ByVal ariId As Integer)
        Try
            If Me.grdImmaginiAr.Rows.Count < 1 Then Exit Sub
            If ariId < 0 Then
                'no action
            ElseIf ariId = 0 Then
                'no action
            ElseIf ariId > 0 Then
                Dim i As Integer
                Dim band As UltraGridRow
                For i = 0 To Me.grdImmaginiAr.Rows.Count - 1
                    band = Me.grdImmaginiAr.Rows(i)
                    ' Only rows of band 0 are compared, so child-band rows are never activated
                    ' here.
                    If band.Band.Index = 0 Then
                        If CInt(band.Cells("ariId").Value) = ariId Then
                            Me.grdImmaginiAr.ActiveRow = band
                            band.Selected = True
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' With no active row, PerformAutoSize raises a NullReferenceException that is caught, so
    ''' calling this after a cancelled dialog does nothing.
    ''' </summary>
    Private Sub autoSizeRigaImmaginiAr()
        Try
            Me.grdImmaginiAr.ActiveRow.PerformAutoSize()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the activated row selected as well, so the highlighted row and ActiveRow always agree.
    ''' There is no Try here, unlike the helper methods.
    ''' </summary>
    Private Sub grdImmaginiAr_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdImmaginiAr.AfterRowActivate
        Me.grdImmaginiAr.ActiveRow.Selected = True
    End Sub

    Private Sub grdImmaginiAr_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdImmaginiAr.DoubleClickRow
        ModificaArImmagini()
    End Sub

#End Region

#Region " Aiuti "

    ''' <summary>
    ''' Binds the aids grid to a filtered view of AiutiValutativi from dlModulo.dsModulo, not from
    ''' the save dataset, sorted by avId and without deleted rows. Doubling the apostrophes keeps
    ''' the code a single literal in the RowFilter expression; for example O'1 becomes comCodice =
    ''' 'O''1'.
    ''' </summary>
    Private Sub MostraAiutiAr()
        Try
            Dim filter As String = "comCodice = '" & Replace(ClassMain.ElementoSelezionato.eleComma, "'", "''") & "'"
            Dim vistadati As New DataView(ClassMain.dlModulo.dsModulo.Tables("AiutiValutativi"), filter, "avId", DataViewRowState.CurrentRows)
            Me.grdAiutiAr.DataSource = vistadati
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " Criticita "


    ''' <summary>
    ''' Colours the In and Out class cells from their companion colour columns. Only the exact
    ''' uppercase texts GIALLO (yellow) and ARANCIO (orange, RGB 255,128,0) are recognised; any
    ''' other value leaves the cell's appearance as it is. A missing column throws and the row is
    ''' left uncoloured, because the exception is ignored.
    ''' </summary>
    Private Sub grdCriticitaAr_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles grdCriticitaAr.InitializeRow
        Try
            If e.Row.Cells("arcClasseClColoreIn").Value.ToString = "GIALLO" Then
                e.Row.Cells("arcClasseClIn").Appearance.BackColor = Color.Yellow
            End If
            If e.Row.Cells("arcClasseClColoreIn").Value.ToString = "ARANCIO" Then
                e.Row.Cells("arcClasseClIn").Appearance.BackColor = Color.FromArgb(255, 128, 0)
            End If
            If e.Row.Cells("arcClasseClColoreOut").Value.ToString = "GIALLO" Then
                e.Row.Cells("arcClasseClOut").Appearance.BackColor = Color.Yellow
            End If
            If e.Row.Cells("arcClasseClColoreOut").Value.ToString = "ARANCIO" Then
                e.Row.Cells("arcClasseClOut").Appearance.BackColor = Color.FromArgb(255, 128, 0)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reloads both criticità tables for the current element only. Each table is cleared before
    ''' Fill so rows of a previously selected element do not remain, and the adapter parameter is
    ''' set before each Fill. Errors are shown to the user with the full exception text.
    ''' </summary>
    Private Sub CaricaCriticitaAr()
        Try
            'carica la tipologia
            ClassMain.dlSalvataggio.dsSalvataggio.ArCriticitaTipologia.Clear()
            ClassMain.dlSalvataggio.daArCriticitaTipologiaComCodice.SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ClassMain.dlSalvataggio.daArCriticitaTipologiaComCodice.Fill(ClassMain.dlSalvataggio.dsSalvataggio.ArCriticitaTipologia)
            'carica le criticità
            ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita.Clear()
            ClassMain.dlSalvataggio.daArCriticitaComCodice.SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ClassMain.dlSalvataggio.daArCriticitaComCodice.Fill(ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita)
        Catch ex As Exception
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the type list as exactly one item and rebinds the criticità grid to the whole
    ''' ArCriticita table, which CaricaCriticitaAr has limited to the current element. If no type
    ''' row exists for the element, tipoSelezione stays 0 and the item reads just "Tipologia: ".
    ''' </summary>
    Private Sub MostraCriticitaAr()
        'pulisce la lista che contiene la tipologia delle criticità se presente
        Dim n As Integer = 0
        ' ListView.Clear removes the columns too, so the single column must be added again before
        ' items are inserted.
        Me.lsvCriticitaAr.Clear()
        Me.lsvCriticitaAr.Columns.Add("", Me.lsvCriticitaAr.Width - 22, HorizontalAlignment.Left)
        'visualizzazione tipologia scelta
        Dim drArCriticitaTipologia As XSalvataggio.ArCriticitaTipologiaRow
        Dim tipologia As String
        Dim tipoSelezione As Integer
        drArCriticitaTipologia = ClassMain.dlSalvataggio.dsSalvataggio.ArCriticitaTipologia.FindBycomCodice(ClassMain.ElementoSelezionato.eleComma)
        tipoSelezione = 0
        If Not drArCriticitaTipologia Is Nothing Then
            tipoSelezione = drArCriticitaTipologia.actTipo
        End If
        tipologia = "Tipologia: "
        ' actTipo 1, 2 and 3 each append their own description; any other value, including the
        ' default 0, adds the bare label.
        Select Case tipoSelezione
            Case 1
                tipologia += "Determinazione pre-rischio"
                Dim lvi As ListViewItem
                lvi = New ListViewItem(tipologia)
                Me.lsvCriticitaAr.Items.Add(lvi)
            Case 2
                tipologia += "Determinazione rischio intermedio"
                Dim lvi As ListViewItem
                lvi = New ListViewItem(tipologia)
                Me.lsvCriticitaAr.Items.Add(lvi)
            Case 3
                tipologia += "Seguito alla determinazione di rischio"
                Dim lvi As ListViewItem
                lvi = New ListViewItem(tipologia)
                Me.lsvCriticitaAr.Items.Add(lvi)
                'visualizzazione criticità
            Case Else
                Dim lvi As ListViewItem
                lvi = New ListViewItem(tipologia)
                Me.lsvCriticitaAr.Items.Add(lvi)
        End Select
        Me.grdCriticitaAr.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita
    End Sub

    Private Sub tbarAnalisiRischiCriticita_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarAnalisiRischiCriticita.ButtonClick
        ' Dispatches on the button's Tag text; a button whose Tag matches none of these strings
        ' does nothing.
        Select Case e.Button.Tag
            Case "btnNuovoArCriticita"
                NuovoArCriticita()
            Case "btnModificaArCriticita"
                ModificaArCriticita()
            Case "btnEliminaArCriticita"
                EliminaArCriticita()
            Case "btnTipologiaArCriticita"
                TipologiaCriticitaAr()
        End Select
    End Sub

    ''' <summary>
    ''' Setting arcId to -1 before opening the dialog marks the edit as a new record. After the
    ''' dialog closes, the value in ClassMain.AppStato.arcId is read back. If it is positive, that
    ''' row is activated and resized; if it is still -1, SelezionaRigaCriticitaAr ignores it.
    ''' </summary>
    Private Sub NuovoArCriticita()
        Try
            ClassMain.AppStato.arcId = -1
            Dim frmEdit As New FrmEditArCriticita
            frmEdit.ShowDialog()
            SelezionaRigaCriticitaAr(ClassMain.AppStato.arcId)
            autoSizeRigaCriticitaAr()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hands the active row's arcId to the edit dialog through ClassMain.AppStato.arcId and then
    ''' resizes the active row to fit any longer text. A null arcId cell makes CInt throw, and that
    ''' is caught silently.
    ''' </summary>
    Private Sub ModificaArCriticita()
        Try
            'verifica la presenza di dati
            If Me.grdCriticitaAr.Rows.Count < 1 Then Exit Sub
            If Not Me.grdCriticitaAr.ActiveRow Is Nothing Then
                ClassMain.AppStato.arcId = CInt(Me.grdCriticitaAr.ActiveRow.Cells("arcId").Value)
            Else
                Exit Sub
            End If
            Dim frmEdit As New FrmEditArCriticita
            frmEdit.ShowDialog()
            autoSizeRigaCriticitaAr()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the active criticità after a Yes/No prompt whose default button is No. It marks the
    ''' row deleted, writes the deletion through daArCriticita, commits the table and resets the
    ''' shared id to 0. If FindByarcId finds no row, the resulting exception is shown in the message
    ''' box.
    ''' </summary>
    Private Sub EliminaArCriticita()
        Try
            'verifica la presenza di dati
            If Me.grdCriticitaAr.Rows.Count < 1 Then Exit Sub
            If Not Me.grdCriticitaAr.ActiveRow Is Nothing Then
                ClassMain.AppStato.arcId = CInt(Me.grdCriticitaAr.ActiveRow.Cells("arcId").Value)
            Else
                Exit Sub
            End If
            'messaggio di conferma
            Dim buttons As MessageBoxButtons = MessageBoxButtons.YesNo
            Dim result As DialogResult
            result = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, buttons, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If result = DialogResult.Yes Then
                ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita.FindByarcId(ClassMain.AppStato.arcId).Delete()
                ' Update must run before AcceptChanges: once the changes are accepted, the deleted
                ' row leaves the table and the adapter would have nothing to send.
                ClassMain.dlSalvataggio.daArCriticita.Update(ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita)
                ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita.AcceptChanges()
                ClassMain.AppStato.arcId = 0
            End If
        Catch ex As Exception
            ' Unlike most other handlers, failures here are reported to the user rather than
            ' ignored.
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the type dialog and then redraws the list from the in-memory ArCriticitaTipologia
    ''' table. CaricaCriticitaAr is not called, so nothing is reloaded from the store.
    ''' </summary>
    Private Sub TipologiaCriticitaAr()
        Try
            Dim frmEdit As New FrmEditArCriticitaTipologia
            frmEdit.ShowDialog()
            MostraCriticitaAr()
        Catch ex As Exception
            Dim i As Integer = 0
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Same matching as for the image grid, on arcId: only positive ids are searched, only band-0
    ''' rows are compared, and the last match wins.
    ''' </summary>
    Private Sub SelezionaRigaCriticitaAr(ByVal arcId As Integer)
        Try
            If Me.grdCriticitaAr.Rows.Count < 1 Then Exit Sub
            If arcId < 0 Then
                'no action
            ElseIf arcId = 0 Then
                'no action
            ElseIf arcId > 0 Then
                Dim i As Integer
                Dim band As UltraGridRow
                For i = 0 To Me.grdCriticitaAr.Rows.Count - 1
                    band = Me.grdCriticitaAr.Rows(i)
                    If band.Band.Index = 0 Then
                        If CInt(band.Cells("arcId").Value) = arcId Then
                            Me.grdCriticitaAr.ActiveRow = band
                            band.Selected = True
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub autoSizeRigaCriticitaAr()
        Try
            ' A null ActiveRow throws here, and the exception is swallowed.
            Me.grdCriticitaAr.ActiveRow.PerformAutoSize()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdCriticitaAr_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdCriticitaAr.AfterRowActivate
        Me.grdCriticitaAr.ActiveRow.Selected = True
    End Sub

    Private Sub grdCriticitaAr_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdCriticitaAr.DoubleClickRow
        ModificaArCriticita()
    End Sub

    ''' <summary>
    ''' Double-clicking the type list is a shortcut to the same type dialog as the toolbar button.
    ''' </summary>
    Private Sub lsvCriticitaAr_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvCriticitaAr.DoubleClick
        TipologiaCriticitaAr()
    End Sub

#End Region

#Region " Fascicolo Tecnico "

    ''' <summary>
    ''' For each known tab key, the load step runs before the display step, because display binds or
    ''' reads the tables that the load refills for the current element. The aiuti and esempi tabs
    ''' only display. Key comparison is exact text, and an unknown key does nothing.
    ''' </summary>
    Private Sub utcFascicoloTecnico_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcFascicoloTecnico.SelectedTabChanged
        If Not e.Tab Is Nothing Then
            If e.Tab.Key = "riepilogo" Then
                CaricaRiepilogoFt()
                MostraRiepilogoFt()
            End If
            If e.Tab.Key = "valutazione" Then
                CaricaValutazioneFt()
                MostraValutazioneFt()
            End If
            If e.Tab.Key = "allegati" Then
                CaricaAllegatiFt()
                MostraAllegatiFt()
            End If
            If e.Tab.Key = "immagini" Then
                CaricaImmaginiFt()
                MostraImmaginiFt()
            End If
            If e.Tab.Key = "aiuti" Then
                MostraAiutiFt()
            End If
            If e.Tab.Key = "esempi" Then
                MostraEsempiFt()
            End If
        End If
    End Sub

#Region " Riepilogo "

    ''' <summary>
    ''' Lists the description of each hierarchy level of the selected element, skipping levels whose
    ''' text is empty. The image indexes are 0 to 2 for sezione, capitolo and requisito, 4 for
    ''' paragrafo and 3 for comma, so the icon order does not follow the list order.
    ''' </summary>
    Private Sub PopolaListViewFascicoloTecnicoRiepilogo()
        Me.lsvFascicoloTecnicoRiepilogo.Clear()
        Me.lsvFascicoloTecnicoRiepilogo.Columns.Add("", Me.lsvFascicoloTecnicoRiepilogo.Width - 22, HorizontalAlignment.Left)
        'sezione
        If ClassMain.DescrizioniElementoSelezionato.deseleSezione <> "" Then
            Dim lvi As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleSezione)
            lvi.ImageIndex = 0
            Me.lsvFascicoloTecnicoRiepilogo.Items.Add(lvi)
        End If
        'capitolo
        If ClassMain.DescrizioniElementoSelezionato.deseleCapitolo <> "" Then
            Dim lvi As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleCapitolo)
            lvi.ImageIndex = 1
            Me.lsvFascicoloTecnicoRiepilogo.Items.Add(lvi)
        End If
        'requisito
        If ClassMain.DescrizioniElementoSelezionato.deseleRequisito <> "" Then
            Dim lvi As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleRequisito)
            lvi.ImageIndex = 2
            Me.lsvFascicoloTecnicoRiepilogo.Items.Add(lvi)
        End If
        'paragrafo
        If ClassMain.DescrizioniElementoSelezionato.deselePararagrafo <> "" Then
            Dim lvi As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deselePararagrafo)
            lvi.ImageIndex = 4
            Me.lsvFascicoloTecnicoRiepilogo.Items.Add(lvi)
        End If
        'comma
        If ClassMain.DescrizioniElementoSelezionato.deseleComma <> "" Then
            Dim lvi As New ListViewItem(ClassMain.DescrizioniElementoSelezionato.deseleComma)
            lvi.ImageIndex = 3
            Me.lsvFascicoloTecnicoRiepilogo.Items.Add(lvi)
        End If
    End Sub

    ''' <summary>
    ''' Clear before Fill leaves at most the rows of the current element in FtRiepilogo, which
    ''' MostraRiepilogoFt then looks up by comCodice.
    ''' </summary>
    Private Sub CaricaRiepilogoFt()
        Try
            'carica riepilogo
            ClassMain.dlSalvataggio.dsSalvataggio.FtRiepilogo.Clear()
            ClassMain.dlSalvataggio.daFtRiepilogoComCodice.SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ClassMain.dlSalvataggio.daFtRiepilogoComCodice.Fill(ClassMain.dlSalvataggio.dsSalvataggio.FtRiepilogo)
        Catch ex As Exception
            ' No document open (as at start): there is no store to read, nothing to report.
            If ClassMain.AppStato.filesalvataggio <> "" Then MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Shows up to two items, state and result, from the element's FtRiepilogo row. For example,
    ''' ftrStato 2 with ftrRisultato 3 gives "Stato: Da Completare" with image 2 and "Risultato: Non
    ''' Conforme" with image 5. Any state other than 1 or 2 shows as Da Valutare with image 0.
    ''' Results 2 and 4 share image 4, and a result outside 1 to 4 adds no result item at all.
    ''' </summary>
    Private Sub MostraRiepilogoFt()
        Dim stato As String
        Dim risultato As String
        Me.lsvRiepilogoFt.Clear()
        Me.lsvRiepilogoFt.Columns.Add("", Me.lsvRiepilogoFt.Width - 22, HorizontalAlignment.Left)
        'carica dati
        Dim drRiepilogo As XSalvataggio.FtRiepilogoRow
        drRiepilogo = ClassMain.dlSalvataggio.dsSalvataggio.FtRiepilogo.FindBycomCodice(ClassMain.ElementoSelezionato.eleComma)
        If Not drRiepilogo Is Nothing Then
            stato = "Stato: "
            Select Case drRiepilogo.ftrStato
                Case 1
                    stato += "Valutato"
                    Dim lvi As ListViewItem
                    lvi = New ListViewItem(stato)
                    lvi.ImageIndex = 1
                    Me.lsvRiepilogoFt.Items.Add(lvi)
                Case 2
                    stato += "Da Completare"
                    Dim lvi As ListViewItem
                    lvi = New ListViewItem(stato)
                    lvi.ImageIndex = 2
                    Me.lsvRiepilogoFt.Items.Add(lvi)
                Case Else
                    stato += "Da Valutare"
                    Dim lvi As ListViewItem
                    lvi = New ListViewItem(stato)
                    lvi.ImageIndex = 0
                    Me.lsvRiepilogoFt.Items.Add(lvi)
            End Select
            risultato = "Risultato: "
            Select Case drRiepilogo.ftrRisultato
                Case 1
                    risultato += "Non Applicabile"
                    Dim lvi As ListViewItem
                    lvi = New ListViewItem(risultato)
                    lvi.ImageIndex = 3
                    Me.lsvRiepilogoFt.Items.Add(lvi)
                Case 2
                    risultato += "Conforme"
                    Dim lvi As ListViewItem
                    lvi = New ListViewItem(risultato)
                    lvi.ImageIndex = 4
                    Me.lsvRiepilogoFt.Items.Add(lvi)
                Case 3
                    risultato += "Non Conforme"
                    Dim lvi As ListViewItem
                    lvi = New ListViewItem(risultato)
                    lvi.ImageIndex = 5
                    Me.lsvRiepilogoFt.Items.Add(lvi)
                Case 4
                    risultato += "Applicabile"
                    Dim lvi As ListViewItem
                    lvi = New ListViewItem(risultato)
                    lvi.ImageIndex = 4
                    Me.lsvRiepilogoFt.Items.Add(lvi)
            End Select
        Else
            'non sono riuscito a creare un riga, quindi non ho dati da mostrare pertanto creo una voce da modificare
            Dim descrCorrente As String = "Stato: "
            Dim lviCorrente As ListViewItem
            descrCorrente += "Da Valutare"
            lviCorrente = New ListViewItem(descrCorrente)
            lviCorrente.ImageIndex = 0
            Me.lsvRiepilogoFt.Items.Add(lviCorrente)
        End If
    End Sub

    Private Sub tbarFascicoloTecnicoRiepilogo_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarFascicoloTecnicoRiepilogo.ButtonClick
        Select Case e.Button.Tag
            Case "btnModificaFtRiepilogo"
                ModificaFtRiepilogo()
        End Select
    End Sub

    ''' <summary>
    ''' Only MostraRiepilogoFt runs after the dialog, so the list reflects FtRiepilogo as held in
    ''' memory, without a reload from the store.
    ''' </summary>
    Private Sub ModificaFtRiepilogo()
        Try
            Dim frmEdit As New FrmEditFtRiepilogo
            frmEdit.ShowDialog()
            MostraRiepilogoFt()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lsvRiepilogoFt_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvRiepilogoFt.DoubleClick
        ModificaFtRiepilogo()
    End Sub

#End Region

#Region " Valutazione "

    ''' <summary>
    ''' Unlike the summary load, a failure here is always reported, even when no save file is set.
    ''' </summary>
    Private Sub CaricaValutazioneFt()
        Try
            'carica dati
            ClassMain.dlSalvataggio.dsSalvataggio.FtValutazione.Clear()
            ClassMain.dlSalvataggio.daFtValutazioneComCodice.SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ClassMain.dlSalvataggio.daFtValutazioneComCodice.Fill(ClassMain.dlSalvataggio.dsSalvataggio.FtValutazione)
        Catch ex As Exception
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the grid to the whole FtValutazione table, which CaricaValutazioneFt has limited to
    ''' the current element's rows.
    ''' </summary>
    Private Sub MostraValutazioneFt()
        'carica dati
        Me.grdValutazioneFt.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.FtValutazione
    End Sub

    Private Sub tbarFascicoloTecnicoValutazione_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarFascicoloTecnicoValutazione.ButtonClick
        ' Tag-based dispatch, as on the criticità toolbar; unmatched tags are ignored.
        Select Case e.Button.Tag
            Case "btnNuovoFtValutazione"
                NuovoFtValutazione()
            Case "btnModificaFtValutazione"
                ModificaFtValutazione()
            Case "btnEliminaFtValutazione"
                EliminaFtValutazione()
        End Select
    End Sub

    ''' <summary>
    ''' A ftvId of -1 marks a new evaluation. After the dialog, the id read back from
    ''' ClassMain.AppStato selects the row only if it is positive.
    ''' </summary>
    Private Sub NuovoFtValutazione()
        Try
            ClassMain.AppStato.ftvId = -1
            Dim frmEdit As New FrmEditFtValutazione
            frmEdit.ShowDialog()
            SelezionaRigaValutazioneFt(ClassMain.AppStato.ftvId)
            autoSizeRigaValutazioneFt()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Passes the active row's ftvId to the dialog through shared state. With an empty grid or no
    ''' active row, it exits without opening the dialog.
    ''' </summary>
    Private Sub ModificaFtValutazione()
        Try
            'verifica la presenza di dati
            If Me.grdValutazioneFt.Rows.Count < 1 Then Exit Sub
            If Not Me.grdValutazioneFt.ActiveRow Is Nothing Then
                ClassMain.AppStato.ftvId = CInt(Me.grdValutazioneFt.ActiveRow.Cells("ftvId").Value)
            Else
                Exit Sub
            End If
            Dim frmEdit As New FrmEditFtValutazione
            frmEdit.ShowDialog()
            autoSizeRigaValutazioneFt()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same order as the criticità deletion: confirmation defaulting to No, then Delete, adapter
    ''' Update, AcceptChanges, and finally ftvId reset to 0.
    ''' </summary>
    Private Sub EliminaFtValutazione()
        Try
            'verifica la presenza di dati
            If Me.grdValutazioneFt.Rows.Count < 1 Then Exit Sub
            If Not Me.grdValutazioneFt.ActiveRow Is Nothing Then
                ClassMain.AppStato.ftvId = CInt(Me.grdValutazioneFt.ActiveRow.Cells("ftvId").Value)
            Else
                Exit Sub
            End If
            'messaggio di conferma
            Dim buttons As MessageBoxButtons = MessageBoxButtons.YesNo
            Dim result As DialogResult
            result = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, buttons, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If result = DialogResult.Yes Then
                ClassMain.dlSalvataggio.dsSalvataggio.FtValutazione.FindByftvId(ClassMain.AppStato.ftvId).Delete()
                ClassMain.dlSalvataggio.daFtValutazione.Update(ClassMain.dlSalvataggio.dsSalvataggio.FtValutazione)
                ClassMain.dlSalvataggio.dsSalvataggio.FtValutazione.AcceptChanges()
                ClassMain.AppStato.ftvId = 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Activates the band-0 row whose ftvId matches, for positive ids only. As in the other grids,
    ''' the scan continues after a match, so the last duplicate wins.
    ''' </summary>
    Private Sub SelezionaRigaValutazioneFt(ByVal ftvId As Integer)
        Try
            If Me.grdValutazioneFt.Rows.Count < 1 Then Exit Sub
            If ftvId < 0 Then
                'no action
            ElseIf ftvId = 0 Then
                'no action
            ElseIf ftvId > 0 Then
                Dim i As Integer
                Dim band As UltraGridRow
                For i = 0 To Me.grdValutazioneFt.Rows.Count - 1
                    band = Me.grdValutazioneFt.Rows(i)
                    If band.Band.Index = 0 Then
                        If CInt(band.Cells("ftvId").Value) = ftvId Then
                            Me.grdValutazioneFt.ActiveRow = band
                            band.Selected = True
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#End Region

End Class
