' Editor dialog for one row of the FtImmagini table in the shared save dataset, covering an order
' number, a file name, a path and a caption. On load it sizes and places itself from preferences,
' then fills the boxes from the row whose id is in ClassMain.AppStato.ftiId, or with defaults when
' that id is -1. Editing the file or path boxes refreshes the resolved image link, and the preview
' tab loads the image from disk. OK first validates the order number with ControllaDati, then
' SalvaDati writes through the data adapter and closes the form.
Imports System.Windows.Forms
Public Class FrmEditFtImmagini

    Inherits System.Windows.Forms.Form

    Sub New()

        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    Private Sub FrmEditFtImmagini_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'dimensionamento form da preferenze
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        ' The size is applied before the position so that PosizioneFormOriz and PosizioneFormVert
        ' receive the final width and height.
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)

        'posizione form
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        'font da preferenze
        Dim fontvf As Font
        fontvf = ClassMain.CreaFontdaPreferenze()

        txtDidascalia.Font = fontvf

        'carica dati
        CaricaDati()

        'mostra link immagine solo se presente la directory del dataset di salvataggio
        MostraLinkImmagineReale()

    End Sub

    Private Sub txtFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFile.TextChanged

        'mostra link immagine solo se presente la directory del dataset di salvataggio
        MostraLinkImmagineReale()

    End Sub

    Private Sub txtPercorso_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPercorso.TextChanged

        'mostra link immagine solo se presente la directory del dataset di salvataggio
        MostraLinkImmagineReale()

    End Sub

    Private Sub utcEditImmaginiFt_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcEditImmaginiFt.SelectedTabChanged

        If Not e.Tab Is Nothing Then
            ' The preview image is released when going back to the data tab and reloaded on each
            ' visit to the preview tab, so the preview always follows the current file and path
            ' text.
            If e.Tab.Key = "tabImmagine" Then
                ResetAnteprimaImmagine()
            End If
            If e.Tab.Key = "tabAnteprima" Then
                AnteprimaImmagine()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only the first GotFocus moves focus to the file box with the caret at the start; later focus
    ''' changes are left alone.
    ''' </summary>
    Private flagprimofocus As Boolean = True
    Private Sub utcEditImmaginiFt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditImmaginiFt.GotFocus

        Try
            If flagprimofocus = True Then
                flagprimofocus = False
                txtFile.Focus()
                txtFile.SelectionStart = 0
                txtFile.SelectionLength = 0
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click

        'salva dati e chiudi
        If ControllaDati() = 1 Then
            ' The form closes only through SalvaDati, so failed validation keeps the dialog open
            ' with the entered data.
            SalvaDati()
        End If

    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click

        'chiudi senza salvare
        Me.Close()

    End Sub

    Private Sub btnSfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfoglia.Click

        'apri explorer
        Dim percfilescelto As String = ""
        percfilescelto = ApriFileImmagine()

        ' An empty result means the dialog was cancelled or failed, and the boxes stay unchanged.
        ' Setting both boxes raises TextChanged twice, which refreshes the link labels.
        If percfilescelto <> "" Then
            txtFile.Text = ClassMain.ScorporaFilePercorso(percfilescelto, 0)
            txtPercorso.Text = ClassMain.ScorporaFilePercorso(percfilescelto, 2)
        End If

    End Sub

    Private Sub AnteprimaImmagine()
        'mostra anteprima immagine

        Try
            Dim linklettura As String = ClassMain.ComponiLinkReale(txtFile.Text, txtPercorso.Text, ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
            ' The old image is released before loading, so a missing or empty link leaves the
            ' preview blank rather than showing the previous file.
            ResetAnteprimaImmagine()
            If linklettura <> "" Then pbxAnteprima.Image = Drawing.Image.FromFile(linklettura)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ResetAnteprimaImmagine()
        'resetta anteprima immagine

        Try
            If Not pbxAnteprima.Image Is Nothing Then
                ' The image is detached from the PictureBox before it is disposed, so the control
                ' never holds a disposed image. Disposing also releases the file that
                ' Image.FromFile keeps open.
                Dim imgprecedente As Drawing.Image = pbxAnteprima.Image
                pbxAnteprima.Image = Nothing
                imgprecedente.Dispose()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub MostraLinkImmagineReale()

        ' An empty file name clears both labels without resolving a path.
        If txtFile.Text = "" Then
            txtImmagineLink.Text = ""
            txtAnteprimaLink.Text = ""

            Exit Sub
        End If

        'mostra il link all'immagine reale
        Dim linklettura As String = ClassMain.ComponiLinkReale(txtFile.Text, txtPercorso.Text, ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)
        ' An empty string from ComponiLinkReale is treated as a file that was not found. Both tabs
        ' show the same text.
        If linklettura = "" Then
            txtImmagineLink.Text = "Percorso Immagine:" & System.Environment.NewLine & "File Immagine non trovato"
            txtAnteprimaLink.Text = "Percorso Immagine:" & System.Environment.NewLine & "File Immagine non trovato"
        Else
            txtImmagineLink.Text = "Percorso Immagine:" & System.Environment.NewLine & linklettura
            txtAnteprimaLink.Text = "Percorso Immagine:" & System.Environment.NewLine & linklettura
        End If

    End Sub

    Private Function ApriFileImmagine() As String
        'apri il sistema di navigazione di windows e ritorna percorso file immagine selezionato
        'stringa vuota se non selezionato nessun file

        ApriFileImmagine = ""
        ' Any exception, like a cancelled dialog, yields an empty string. The Using block disposes
        ' the dialog on every path.
        Try
            'crea e apri
            Using DialogOpenFileD As New System.Windows.Forms.OpenFileDialog

            'settaggio dialog
            'titolo
            DialogOpenFileD.Title = "Seleziona immagine..."
            'filtro
            DialogOpenFileD.Filter = "Files jpg (*.jpg)|*.jpg|Tutti i files (*.*)|*.*"
            'filtro index
            DialogOpenFileD.FilterIndex = 0
            'percorso iniziale
            DialogOpenFileD.RestoreDirectory = True
            'aggiorna file e percorose solo se il file esiste
            DialogOpenFileD.CheckFileExists = True
            'aggiorna file e percorose solo se il percorso esiste
            DialogOpenFileD.CheckPathExists = True


            'Gestione file scelto
            If DialogOpenFileD.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' CheckFileExists and CheckPathExists mean a returned name pointed to an existing
                ' file at the moment of selection.
                ApriFileImmagine = DialogOpenFileD.FileName
            End If
            End Using

        Catch ex As Exception
            ApriFileImmagine = ""
        End Try

    End Function

    Private Sub CaricaDati()
        'carica dati nella form dal dataset tabella corrente

        'caso nuovo
        If ClassMain.AppStato.ftiId = -1 Then
            ' A new row is proposed with an order just above the current maximum, as computed by
            ' getMaxOrdine.
            txtOrdine.Text = getMaxOrdine.ToString
            txtFile.Text = ""
            txtPercorso.Text = ""
            txtDidascalia.Text = ""
            Me.Text = "Nuovo"
        End If

        'caso modifica
        If ClassMain.AppStato.ftiId > 0 Then
            Dim myrowFtImmagine As XSalvataggio.FtImmaginiRow = ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini.FindByftiId(ClassMain.AppStato.ftiId)

            ' If no row has this id, the boxes keep their current contents, but the title still
            ' reads Modifica.
            If Not myrowFtImmagine Is Nothing Then
                txtOrdine.Text = myrowFtImmagine.ftiOrdine.ToString
                txtFile.Text = myrowFtImmagine.ftiFile
                txtPercorso.Text = myrowFtImmagine.ftiPercorso
                txtDidascalia.Text = myrowFtImmagine.ftiDidascalia
            End If

            Me.Text = "Modifica"
        End If
    End Sub

    Private Function getMaxOrdine() As Integer
        'ritorna il max ordine della lista immagini 
        'partendo da 1

        getMaxOrdine = 0

        Try
            ' Every row of the table is scanned. For example, orders 10, 30 and 20 with incrOrdine
            ' 10 give 40, and an empty table gives just incrOrdine. Any error returns 0.
            For i As Integer = 0 To ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini.Rows.Count - 1
                If CInt(ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini(i).Item("ftiOrdine")) > getMaxOrdine Then
                    getMaxOrdine = CInt(ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini(i).Item("ftiOrdine"))
                End If
            Next
            getMaxOrdine = getMaxOrdine + ClassMain.AppPreferenze.incrOrdine

        Catch ex As Exception
            getMaxOrdine = 0
        End Try

    End Function

    Private Function ControllaDati() As Integer
        'ritorna 1 se i dati sono ok
        'ritorna 0 se ci sono problemi
        Dim ris As Integer = 0

        Try
            If ClassMain.isNumeric(txtOrdine.Text) = False Then
                MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return ris
            End If
            ' The text is rewritten as a whole number, truncated toward zero, so a value parsed as
            ' 12.9 becomes "12". This lets Integer.Parse in SalvaDati succeed.
            txtOrdine.Text = Decimal.Truncate(Decimal.Parse(txtOrdine.Text)).ToString
            ris = 1
        Catch ex As Exception
            ' Any exception during the check counts as invalid, with no message shown.
            ris = 0
        End Try

        Return ris

    End Function

    Private Sub SalvaDati()
        'salva dati nel dataset tabella corrente 

        Try
            'salva nuovo  
            If ClassMain.AppStato.ftiId = -1 Then
                Dim myrowFtImmagine As XSalvataggio.FtImmaginiRow = ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini.NewFtImmaginiRow
                myrowFtImmagine.ftiOrdine = Integer.Parse(txtOrdine.Text)
                myrowFtImmagine.ftiFile = txtFile.Text
                myrowFtImmagine.ftiPercorso = txtPercorso.Text
                myrowFtImmagine.ftiDidascalia = txtDidascalia.Text
                ' The new row is tied to the currently selected element through its comCodice.
                myrowFtImmagine.comCodice = ClassMain.ElementoSelezionato.eleComma
                ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini.AddFtImmaginiRow(myrowFtImmagine)
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daFtImmagini, ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini, myrowFtImmagine)
                ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini.AcceptChanges()
                ' Storing the new id makes ftiId positive, so the edit branch below also runs on
                ' the same row. Its comparisons find no differences, and the adapter Update is
                ' then called again.
                ClassMain.AppStato.ftiId = myrowFtImmagine.ftiId
            End If

            'salva modifica  
            If ClassMain.AppStato.ftiId > 0 Then
                Dim myrowFtImmagine As XSalvataggio.FtImmaginiRow = ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini.FindByftiId(ClassMain.AppStato.ftiId)
                If Not myrowFtImmagine Is Nothing Then
                    ' Each column is assigned only when it differs, so unchanged columns are not
                    ' marked as modified before the adapter Update.
                    If Integer.Parse(txtOrdine.Text) <> myrowFtImmagine.ftiOrdine Then myrowFtImmagine.ftiOrdine = Integer.Parse(txtOrdine.Text)
                    If txtFile.Text <> myrowFtImmagine.ftiFile Then myrowFtImmagine.ftiFile = txtFile.Text
                    If txtPercorso.Text <> myrowFtImmagine.ftiPercorso Then myrowFtImmagine.ftiPercorso = txtPercorso.Text
                    If txtDidascalia.Text <> myrowFtImmagine.ftiDidascalia Then myrowFtImmagine.ftiDidascalia = txtDidascalia.Text
                End If
                ' Update sends the table's pending changes to the data source. AcceptChanges then
                ' marks the rows unchanged.
                ClassMain.dlSalvataggio.daFtImmagini.Update(ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini)
                ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini.AcceptChanges()
            End If

            Me.Close()

        Catch ex As Exception
            ' On any error the full exception text is shown and the form stays open, so the user
            ' can correct the data or cancel.
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub lblFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFile.Click

    End Sub
End Class
