''' <summary>
''' Shows the attached-document rows of the shared dsSalvataggio dataset in an Infragistics grid and
''' routes toolbar buttons and row double-clicks to create, edit, delete, open-file and open-folder
''' actions. Create and edit talk to FrmEditDocumentiAllegati only through AppStato.dalId, which is
''' set before the modal dialog is shown and read again afterwards to pick the row to select. Delete
''' marks the DataRow, persists it with the dlSalvataggio adapter through
''' ClassMain.AggiornaORipristina, then accepts the change locally. The file and folder actions
''' rebuild a real path from the row's dalFile and dalPercorso plus the save-module directory, and
''' launch nothing when that path comes back empty.
''' </summary>
Public Class FrmDocumentiAllegati

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent

    End Sub

    'Load
    Private Sub FrmDocumentiAllegati_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' posiziona e dimensiona il form
        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200)
        ' Width and height are taken from the user preferences, kept within the form's MinimumSize
        ' and MaximumSize.
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)
        ' Position is set after the size because the new Width and Height are passed in to place
        ' the form.
        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)
        '
        ' mostra documenti allegati
        MostraDocumentiAllegati()
    End Sub

    'Chiudi
    Private Sub btnChiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Close()
    End Sub

    'MostraDocumentiAllegati
    Private Sub MostraDocumentiAllegati()
        ' The grid is bound straight to the dataset table rather than a copy, so a row added by
        ' the edit dialog is already in the grid when SelezionaRigaDocumentiAllegati searches for
        ' it.
        grdDocumentiAllegati.DataSource = dlSalvataggio.dsSalvataggio.DocumentiAllegati
    End Sub

    'fa gestire la pressione di bottni nella toolbar ai rispettivi handler come eventi
    Private Sub tbarDocumentiAllegati_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarDocumentiAllegati.ButtonClick
        ' Buttons are matched on their Tag string, not their key or caption; a button whose Tag
        ' matches no case does nothing.
        Select Case e.Button.Tag
            Case "btnNuovoDocumentoAllegato"
                NuovoDocumentoAllegato()
            Case "btnModificaDocumentoAllegato"
                ModificaDocumentoAllegato()
            Case "btnEliminaDocumentoAllegato"
                EliminaDocumentoAllegato()
            Case "btnApriFileDocumentoAllegato"
                ApriFileDocumentoAllegato()
            Case "btnApriCartellaDocumentoAllegato"
                ApriCartellaDocumentoAllegato()
        End Select
    End Sub

    'NuovoDocumentoAllegato
    Private Sub NuovoDocumentoAllegato()
        Try
            ' The value −1 tells the edit dialog there is no existing record;
            ' SelezionaRigaDocumentiAllegati ignores ids of zero or less, so if dalId is still −1
            ' after the dialog no row gets selected.
            AppStato.dalId = -1
            Dim leForm As New FrmEditDocumentiAllegati
            leForm.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
            leForm.Dispose()
            ' Selection must come first because autoSizeRigaDocumentiAllegati resizes whatever row
            ' is active.
            SelezionaRigaDocumentiAllegati(AppStato.dalId)
            ' 
            ' dimensiona la riga
            autoSizeRigaDocumentiAllegati()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    'ModificaDocumentoAllegato
    Private Sub ModificaDocumentoAllegato()
        Try
            '
            '# se grdDocumentiAllegati non ha righe, esce
            If grdDocumentiAllegati.Rows.Count < 1 Then
                Return
            End If
            '
            '# recupera la riga selezionata e salva il dalId in AppStato.dalId
            If Not (grdDocumentiAllegati.ActiveRow Is Nothing) Then
                ' The id is read from the active row, not from the selection, and that row stays
                ' active through the dialog, so the later auto-size hits the edited row without
                ' any reselection.
                AppStato.dalId = CInt(grdDocumentiAllegati.ActiveRow.Cells("dalId").Value)
            Else
                Return
            End If
            '
            '# mostra FrmEditDocumentiAllegati per la modifica della riga selezionata
            Dim leForm As New FrmEditDocumentiAllegati
            leForm.ShowDialog()
            leForm.Dispose()
            '
            ' dimensiona la riga
            autoSizeRigaDocumentiAllegati()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    'EliminaDocumentoAllegato
    Private Sub EliminaDocumentoAllegato()
        Try
            ' se grdDocumentiAllegati non ha righe, esce
            If grdDocumentiAllegati.Rows.Count < 1 Then
                Return
            End If
            '
            '# recupera la riga selezionata e salva il dalId in AppStato.dalId
            If Not (grdDocumentiAllegati.ActiveRow Is Nothing) Then
                AppStato.dalId = CInt(grdDocumentiAllegati.ActiveRow.Cells("dalId").Value)
            Else
                Return
            End If
            '
            '## chiede all'operatore la conferma dell'annullamento
            Dim pulsante As MessageBoxButtons = MessageBoxButtons.YesNo
            ' The default button is No, so pressing Enter on the prompt does not delete.
            Dim risposta As DialogResult = MessageBox.Show(Me, _
                                        "Eliminare l'elemento selezionato?", _
                                        AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                                        pulsante, _
                                        MessageBoxIcon.Question, _
                                        MessageBoxDefaultButton.Button2)
            '
            '## se l'operatore conferma la cancellazione
            If risposta = DialogResult.Yes Then
                '
                '# elimina il record dal dsSalvataggio
                ' elimina la riga 
                Dim rigaDocumentoAllegato As DataRow = dlSalvataggio.dsSalvataggio.DocumentiAllegati.FindBydalId(AppStato.dalId)
                ' Delete only marks the row as Deleted so the adapter can send the deletion to the
                ' store; AcceptChanges afterwards removes it from the table. FindBydalId searches
                ' by primary key, and a missing id leaves the variable Nothing, which makes this
                ' line throw into the handler below.
                rigaDocumentoAllegato.Delete()
                ' salva 
                ClassMain.AggiornaORipristina(dlSalvataggio.daDocumentiAllegati, dlSalvataggio.dsSalvataggio.DocumentiAllegati, rigaDocumentoAllegato)
                '
                ' accetta le modifiche nel dataset
                dlSalvataggio.dsSalvataggio.DocumentiAllegati.AcceptChanges()
                '
                '# azzera il dalId
                AppStato.dalId = 0
            End If
        Catch ex As Exception
            ' Every toolbar action reports its errors, showing the full exception text; row
            ' selection and sizing fail silently.
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    'ApriFileDocumentoAllegato
    Private Sub ApriFileDocumentoAllegato()
        Try
            ' se grdDocumentiAllegati non ha righe, esce
            If grdDocumentiAllegati.Rows.Count < 1 Then
                Return
            End If
            '
            '# recupera la riga selezionata
            If Not (grdDocumentiAllegati.ActiveRow Is Nothing) Then
                ' A DBNull cell turns into an empty string here instead of failing.
                Dim dalFile As String = grdDocumentiAllegati.ActiveRow.Cells("dalFile").Value.ToString
                Dim dalPercorso As String = grdDocumentiAllegati.ActiveRow.Cells("dalPercorso").Value.ToString
                Dim directorysorgente As String = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio
                ' The stored path is resolved against the directory of the current save-module
                ' file, so the same row can open correctly after that file is moved.
                Dim percorsocomposto As String = ComponiLinkReale(dalFile, dalPercorso, directorysorgente)

                ' An empty composed path means it could not be resolved, and nothing is launched.
                If percorsocomposto <> "" Then
                    LanciaFile(percorsocomposto, "", "")
                End If
            Else
                Return
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    'ApriCartellaDocumentoAllegato
    Private Sub ApriCartellaDocumentoAllegato()
        Try
            ' se grdDocumentiAllegati non ha righe, esce
            If grdDocumentiAllegati.Rows.Count < 1 Then
                Return
            End If
            '
            '# recupera la riga selezionata
            If Not (grdDocumentiAllegati.ActiveRow Is Nothing) Then
                Dim dalFile As String = grdDocumentiAllegati.ActiveRow.Cells("dalFile").Value.ToString
                Dim dalPercorso As String = grdDocumentiAllegati.ActiveRow.Cells("dalPercorso").Value.ToString
                Dim directorysorgente As String = DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio
                Dim percorsocomposto As String = ComponiLinkReale(dalFile, dalPercorso, directorysorgente)

                If percorsocomposto <> "" Then
                    ' The folder to open is cut out of the composed file path by
                    ' ScorporaFilePercorso, so the same path resolution serves both actions.
                    LanciaCartella(ScorporaFilePercorso(percorsocomposto, 2))
                End If
            Else
                Return
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    'SelezionaRigaDocumentiAllegati
    Private Sub SelezionaRigaDocumentiAllegati(ByVal dalId As Integer)
        ' Only a positive dalId leads to a search; the branches for negative and zero ids are
        ' empty, so those values leave the current selection alone.
        Try
            '
            '## se grdDocumentiAllegati non ha righe, esce
            If grdDocumentiAllegati.Rows.Count < 1 Then
                Return
            End If
            '
            ' se dalId < 0
            If dalId < 0 Then
            End If
            ' se dalId = 0
            If dalId = 0 Then
            End If

            '
            ' se dalId > 0
            If dalId > 0 Then
                '
                '## cicla la collection
                Dim i As Integer
                ' The loop does not stop at the first match: with ids 3, 7, 7 and dalId 7, the
                ' third row ends up active, while the second stays selected as well.
                For i = 0 To grdDocumentiAllegati.Rows.Count - 1
                    '#si la riga da processare
                    Dim ugRiga As Infragistics.Win.UltraWinGrid.UltraGridRow = grdDocumentiAllegati.Rows.Item(i)
                    '#se dalId corrisponde, attiva e seleziona
                    If ugRiga.Band.Index = 0 AndAlso CType(ugRiga.Cells("dalId").Value, Integer) = dalId Then
                        grdDocumentiAllegati.ActiveRow = ugRiga
                        ugRiga.Selected = True
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    'autoSizeRigaDocumentiAllegati
    Private Sub autoSizeRigaDocumentiAllegati()
        Try
            ' When no row is active, ActiveRow is Nothing and the exception is swallowed, so
            ' nothing is resized.
            grdDocumentiAllegati.ActiveRow.PerformAutoSize()
        Catch ex As Exception

        End Try
    End Sub


    'AfterRowActivate
    Private Sub grdDocumentiAllegati_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdDocumentiAllegati.AfterRowActivate
        ' Activating a row, by mouse or keyboard, also selects it, so the highlighted row is the
        ' one the toolbar actions use.
        grdDocumentiAllegati.ActiveRow.Selected = True
    End Sub

    'DoubleClickRow
    Private Sub grdDocumentiAllegati_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdDocumentiAllegati.DoubleClickRow
        ' Double-clicking a row edits it the same way as the toolbar's edit button, working on the
        ' row it has just activated.
        ModificaDocumentoAllegato()
    End Sub
End Class
