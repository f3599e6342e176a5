''' <summary>
''' Edits one header record (company, document number, date, revision number, image file and folder)
''' in the Intestazioni table of the shared dataset, keyed by AppStato.intestazione. On load the
''' form sizes and places itself, fills the text boxes from the row found by that key (or blanks
''' them when the key is empty) and shows the resolved image path. Edits to the file or folder boxes
''' refresh that path text. Switching to the preview tab loads the image, and switching back
''' disposes it. OK runs ControllaDati and then SalvaDati, which inserts or updates the row, writes
''' it through the data adapter and closes the form.
''' </summary>
Public Class FrmEditIntestazione

#Region "Variabili module level"

    ''' <summary>
    ''' Starts True and is cleared on the first GotFocus of the tab control, so the caret is moved
    ''' to txtSocieta only that first time.
    ''' </summary>
    Private flagprimofocus As Boolean = True

#End Region

#Region "Routines di gestione form"

    Private Sub FrmEditIntestazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Ridimensiona il form secondo le preferenze
        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)
        'Rimposta la posizione del form
        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        ' Position is computed after the size, so PosizioneFormOriz and PosizioneFormVert receive
        ' the final Width and Height.
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)

        'Carica Dati
        CaricaDati()

        'preleva e mostra il link dell'immagine nella tab dati
        MostraLinkImmagineReale()

    End Sub

    ''' <summary>
    ''' Both txtFile and txtPercorso feed ComponiLinkReale, so a change to either one re-resolves
    ''' the path text.
    ''' </summary>
    Private Sub txtFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFile.TextChanged
        'mostra il link dell'immagine nella tab dati
        MostraLinkImmagineReale()
    End Sub

    Private Sub txtPercorso_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPercorso.TextChanged
        'mostra il link dell'immagine nella tab dati
        MostraLinkImmagineReale()
    End Sub

    Private Sub utcEditCopertina_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcEditCopertina.SelectedTabChanged
        'Eventi associati al cambio di tab
        If Not e.Tab Is Nothing Then
            ' Returning to the data tab disposes the preview image, because Image.FromFile keeps
            ' the file open until the image is disposed.
            If e.Tab.Key = "tabDatiIntestazione" Then
                'reset dell'anteprima
                ResetAnteprimaImmagine()
            End If
            ' The preview is rebuilt on every visit, so it reflects the current file and folder
            ' boxes.
            If e.Tab.Key = "tabAnteprima" Then
                'carica l'anteprima
                AnteprimaImmagine()
            End If
        End If

    End Sub

    Private Sub utcEditCopertina_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditCopertina.GotFocus
        'focus sul primo campo
        Try
            ' Any error while moving focus is swallowed, and the flag is already cleared, so the
            ' attempt is not repeated.
            If flagprimofocus = True Then
                flagprimofocus = False
                txtSocieta.Focus()
                txtSocieta.SelectionStart = 0
                txtSocieta.SelectionLength = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        'Salva Dati
        If ControllaDati() = 1 Then
            SalvaDati()
        End If

    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        'Chiudi
        Me.Close()

    End Sub

    Private Sub btnSfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfoglia.Click
        'Apri immagine
        Dim stringapercorsocompleto As String = ""
        stringapercorsocompleto = ApriFileImmagine()
        If stringapercorsocompleto <> "" Then
            ' The chosen full path is split by ScorporaFilePercorso into the two parts held by
            ' txtFile and txtPercorso. Each assignment fires TextChanged, so the path text
            ' refreshes twice. A cancelled or failed dialog returns an empty string and leaves
            ' both boxes unchanged.
            txtFile.Text = ScorporaFilePercorso(stringapercorsocompleto, 0)
            txtPercorso.Text = ScorporaFilePercorso(stringapercorsocompleto, 2)
        End If

    End Sub


    Private Sub AnteprimaImmagine()
        'Restituisce le immagine per l'anteprima
        Try

            ' The link combines the file, the folder and the save directory. An empty result, or
            ' an image that fails to load, leaves the picture box as it was with no message.
            Dim immfile As String = ComponiLinkReale(txtFile.Text, txtPercorso.Text, DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
            If immfile <> "" Then
                pbxAnteprima.Image = System.Drawing.Image.FromFile(immfile)
            End If

        Catch ex As Exception
        Finally
        End Try

    End Sub
    Private Sub ResetAnteprimaImmagine()
        'resetta il pabox per l'anteprima
        Try

            If Not pbxAnteprima.Image Is Nothing Then
                ' The old image is detached from the picture box before it is disposed, so the box
                ' never holds a disposed image.
                Dim vecchiaimmagine As System.Drawing.Image = pbxAnteprima.Image
                pbxAnteprima.Image = Nothing
                vecchiaimmagine.Dispose()
            End If

        Catch ex As Exception
        Finally
        End Try

    End Sub
    Private Sub MostraLinkImmagineReale()
        'mostra il link dell'immagine nella tab dati
        If txtFile.Text = "" Then
            txtImmagineLink.Text = ""
            txtAnteprimaLink.Text = ""
        Else
            Dim immfile As String = ComponiLinkReale(txtFile.Text, txtPercorso.Text, DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
            If immfile = "" Then
                txtImmagineLink.Text = "Percorso Immagine:" & Environment.NewLine & "File Immagine non trovato"
                txtAnteprimaLink.Text = "Percorso Immagine:" & Environment.NewLine & "File Immagine non trovato"
            Else
                txtImmagineLink.Text = "Percorso Immagine:" & Environment.NewLine & immfile
                txtAnteprimaLink.Text = "Percorso Immagine:" & Environment.NewLine & immfile
            End If

        End If
    End Sub

    Private Function ApriFileImmagine() As String
        'apre immagine
        'Restituisce il path del file e dell'immagine
        Dim pathfiledilogo As String = ""
        Try

            ' The Using block disposes the dialog even when ShowDialog throws.
            Using myOFD As New System.Windows.Forms.OpenFileDialog
            'titolari della form
            myOFD.Title = "Seleziona immagine..."
            'filtro per chiudere solo immagini
            myOFD.Filter = "Files jpg (*.jpg)|*.jpg|Tutti i files (*.*)|*.*"
            myOFD.FilterIndex = 0
            'mantieni directory corrente
            myOFD.RestoreDirectory = True
            'visualizza messaggio di errore se il file non esiste
            myOFD.CheckFileExists = True
            'Visualizza messagio di errore se il percorso non esiste
            myOFD.CheckPathExists = True
            'apri il riquadro
            If myOFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                'Memorizza il percorso completo
                pathfiledilogo = myOFD.FileName
            End If
            End Using

        Catch ex As Exception
            ' The Finally block assigns the return value, so the caller gets an empty string both
            ' on cancel and on error.
            pathfiledilogo = ""
        Finally
            'Restituisce il valore
            ApriFileImmagine = pathfiledilogo
        End Try


    End Function
    Private Sub CaricaDati()

        ' The two tests on the key are complementary. If the key is set but FindByintCodice finds
        ' no row, the boxes keep their designer values.
        If AppStato.intestazione = "" Then
            'Nessuna Intestazione su cui lavorare
            txtSocieta.Text = ""
            txtDocumentoNumero.Text = ""
            txtData.Text = ""
            txtRevisioneNumero.Text = ""
            txtFile.Text = ""
            txtPercorso.Text = ""
        End If

        If AppStato.intestazione <> "" Then
            'E' presente una Intestazione su cui lavorare
            Dim riga As XSalvataggio.IntestazioniRow = dlSalvataggio.dsSalvataggio.Intestazioni.FindByintCodice(AppStato.intestazione)
            If Not (riga Is Nothing) Then
                txtSocieta.Text = riga.intAzienda
                txtDocumentoNumero.Text = riga.intDocumentoNumero
                txtData.Text = riga.intData
                txtRevisioneNumero.Text = riga.intRevisioneNumero
                txtFile.Text = riga.intFile
                txtPercorso.Text = riga.intPercorso
            End If
        End If

    End Sub

    Private Function ControllaDati() As Integer
        'Restituisce 0 se i dati non sono corretti
        Dim valorerestituito As Integer = 0
        Try

            valorerestituito = 1

        Catch ex As Exception
            valorerestituito = 0
        Finally
            ControllaDati = valorerestituito
        End Try
    End Function

    Private Sub SalvaDati()
        Try

            ' With no key, a row is created under the fixed code "intestazione" and saved through
            ' AggiornaORipristina. The key is then stored. Because the next test is a separate If,
            ' the update block also runs. For example, an insert with company "X" is found again,
            ' nothing differs, and Update and AcceptChanges run once more on the unchanged table.
            If AppStato.intestazione = "" Then
                'Nessuna Intestazione su cui lavorare
                'Aggiunge un record su Intestazioni
                Dim IntestazionefileA As XSalvataggio.IntestazioniRow = dlSalvataggio.dsSalvataggio.Intestazioni.NewIntestazioniRow
                'assegna i dati
                IntestazionefileA.intAzienda = txtSocieta.Text
                IntestazionefileA.intDocumentoNumero = txtDocumentoNumero.Text
                IntestazionefileA.intData = txtData.Text
                IntestazionefileA.intRevisioneNumero = txtRevisioneNumero.Text
                IntestazionefileA.intFile = txtFile.Text
                IntestazionefileA.intPercorso = txtPercorso.Text
                IntestazionefileA.intCodice = "intestazione"
                'aggiunge il record
                dlSalvataggio.dsSalvataggio.Intestazioni.AddIntestazioniRow(IntestazionefileA)
                'Aggiorna il db
                ClassMain.AggiornaORipristina(dlSalvataggio.daIntestazioni, dlSalvataggio.dsSalvataggio.Intestazioni, IntestazionefileA)
                dlSalvataggio.dsSalvataggio.Intestazioni.AcceptChanges()

                'salva lo stato
                AppStato.intestazione = "intestazione"

            End If
            If AppStato.intestazione <> "" Then
                'Modifica Intestazione su cui lavorare
                Dim IntestazionefileA As XSalvataggio.IntestazioniRow = dlSalvataggio.dsSalvataggio.Intestazioni.FindByintCodice(AppStato.intestazione)
                ' If the key matches no row, no column is touched, yet Update still runs and the
                ' form still closes.
                If Not (IntestazionefileA Is Nothing) Then
                    ' Each column is written only when the text differs from the value stored in
                    ' the row.
                    If txtSocieta.Text <> IntestazionefileA.intAzienda Then
                        IntestazionefileA.intAzienda = txtSocieta.Text
                    End If
                    If txtDocumentoNumero.Text <> IntestazionefileA.intDocumentoNumero Then
                        IntestazionefileA.intDocumentoNumero = txtDocumentoNumero.Text
                    End If
                    If txtData.Text <> IntestazionefileA.intData Then
                        IntestazionefileA.intData = txtData.Text
                    End If
                    If txtRevisioneNumero.Text <> IntestazionefileA.intRevisioneNumero Then
                        IntestazionefileA.intRevisioneNumero = txtRevisioneNumero.Text
                    End If
                    If txtFile.Text <> IntestazionefileA.intFile Then
                        IntestazionefileA.intFile = txtFile.Text
                    End If
                    If txtPercorso.Text <> IntestazionefileA.intPercorso Then
                        IntestazionefileA.intPercorso = txtPercorso.Text
                    End If
                End If
                'Aggiorna il db
                dlSalvataggio.daIntestazioni.Update(dlSalvataggio.dsSalvataggio.Intestazioni)
                dlSalvataggio.dsSalvataggio.Intestazioni.AcceptChanges()
            End If

            'Chiudi
            Me.Close()

        Catch ex As System.Exception
            ' On any exception the full exception text is shown. Me.Close is skipped, so the form
            ' stays open with its edits.
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
        End Try
    End Sub
#End Region


End Class
