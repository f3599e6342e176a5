' Edits the single cover record of the shared save dataset, the Copertine row whose key is held in
' ClassMain.AppStato.copertina. On load the form takes its size and position from preferences,
' fills its text boxes from that row (or blanks them when no cover key is set) and shows the
' resolved image path. Edits to the file name or folder refresh that path text, and switching to
' the preview tab loads the image, which is released again on return to the data tab. OK runs
' ControllaDati and then SalvaDati, which inserts a row keyed "copertina" when none exists, copies
' the fields into the row, writes it through the shared adapter and closes the form.
Option Strict Off
Option Explicit On

Public Class FrmEditCopertina
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Stays True until the tab control first gets focus, so the caret is moved to txtTitolo only
    ''' once and later focus changes leave it where the user put it.
    ''' </summary>
    Private flagprimofocus As Boolean = True

    Private Sub FrmEditCopertina_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'imposta dimensione e posizione form
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)
        ' Position is computed after Width and Height are set, because PosizioneFormOriz and
        ' PosizioneFormVert take the final size.
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        ' Loading the row sets txtFile and txtPercorso, which already refreshes the link through
        ' TextChanged; the explicit call below covers the case where the text does not change,
        ' such as an empty field staying empty.
        CaricaDati()
        MostraLinkImmagineReale()
    End Sub

    Private Sub txtFile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFile.TextChanged
        MostraLinkImmagineReale()
    End Sub

    Private Sub txtPercorso_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPercorso.TextChanged
        MostraLinkImmagineReale()
    End Sub

    Private Sub utcEditCopertina_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcEditCopertina.SelectedTabChanged
        ' A null tab is ignored so the key checks below never dereference Nothing.
        If e.Tab Is Nothing Then
            Exit Sub
        End If

        ' Leaving the preview releases the loaded image; entering it reloads from the current
        ' fields, so the preview reflects any edits made in between.
        If e.Tab.Key = "tabDatiCopertina" Then
            ResetAnteprimaImmagine()
        End If
        If e.Tab.Key = "tabAnteprima" Then
            AnteprimaImmagine()
        End If
    End Sub

    Private Sub utcEditCopertina_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditCopertina.GotFocus
        Try
            'imposta il focus sul primo campo da scrivere alla prima visualizzazione del form
            If flagprimofocus Then
                ' The flag is cleared first, so only the first focus event does this;
                ' SelectionStart 0 with length 0 puts the caret at the start with nothing
                ' selected.
                flagprimofocus = False
                txtTitolo.Focus()
                txtTitolo.SelectionStart = 0
                txtTitolo.SelectionLength = 0
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        'controlla correttezza dati
        If Me.ControllaDati <> 1 Then
            Exit Sub
        End If

        SalvaDati()
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    Private Sub btnSfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfoglia.Click
        Dim xPercorso As String = ""

        ' An empty string means the dialog was cancelled or raised an error.
        xPercorso = ApriFileImmagine()

        ' ScorporaFilePercorso splits the chosen full path into the name and folder parts; setting
        ' both boxes fires their TextChanged handlers, refreshing the link text.
        If xPercorso <> "" Then
            'imposta nome file immagine
            txtFile.Text = ClassMain.ScorporaFilePercorso(xPercorso, 0)
            'imposta percorso file immagine
            txtPercorso.Text = ClassMain.ScorporaFilePercorso(xPercorso, 2)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub AnteprimaImmagine()
        Try
            ' The link is built from file name, folder and the save-module directory; an empty
            ' result means no file was resolved, and then the current preview stays as it is.
            Dim xPercorso As String = ClassMain.ComponiLinkReale(txtFile.Text, txtPercorso.Text, ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)

            If xPercorso <> "" Then
                ' The old image is disposed only after the new one is assigned, so the picture box
                ' never holds a disposed image; if FromFile throws, the old image stays and the
                ' error is swallowed.
                Dim vecchiaImmagine As Image = pbxAnteprima.Image
                pbxAnteprima.Image = Image.FromFile(xPercorso)
                If Not vecchiaImmagine Is Nothing Then
                    vecchiaImmagine.Dispose()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ResetAnteprimaImmagine()
        Try
            If Not pbxAnteprima.Image Is Nothing Then
                ' The image is detached before disposal so the picture box never paints a disposed
                ' object, and Image.FromFile's lock on the file is released.
                Dim vecchiaImmagine As Image = pbxAnteprima.Image
                pbxAnteprima.Image = Nothing
                vecchiaImmagine.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MostraLinkImmagineReale()
        Dim xPercorso As String

        'controllo condizione uscita
        If txtFile.Text = "" Then
            ' With no file name both link boxes are cleared and no path is resolved.
            txtImmagineLink.Text = ""
            txtAnteprimaLink.Text = ""
            Exit Sub
        End If

        xPercorso = ClassMain.ComponiLinkReale(txtFile.Text, txtPercorso.Text, ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio)

        'aggiorna textbox
        If xPercorso = "" Then
            ' Both link boxes always get the same text, either the not-found message or the
            ' resolved path.
            txtImmagineLink.Text = "Percorso Immagine:" & Environment.NewLine & "File Immagine non trovato"
            txtAnteprimaLink.Text = "Percorso Immagine:" & Environment.NewLine & "File Immagine non trovato"
        Else
            txtImmagineLink.Text = "Percorso Immagine:" & Environment.NewLine & xPercorso
            txtAnteprimaLink.Text = "Percorso Immagine:" & Environment.NewLine & xPercorso
        End If
    End Sub

    Private Function ApriFileImmagine() As String
        Dim xPercorso As String = ""

        Try
            'apre finestra apertura file (elenca solo files con estensioni specificate)
            Using objf As New OpenFileDialog
            With objf
                .Title = "Seleziona immagine..."
                .Filter = "Files jpg (*.jpg)|*.jpg|Tutti i files (*.*)|*.*"
                .FilterIndex = 0
                .RestoreDirectory = True
                .CheckFileExists = True
                .CheckPathExists = True
            End With
            ' FileName is read only on OK; the Using block disposes the dialog on every path out.
            If objf.ShowDialog = DialogResult.OK Then
                xPercorso = objf.FileName
            End If
            End Using
        Catch ex As Exception
            ' Any dialog error yields "", which btnSfoglia handles like a cancel.
            xPercorso = ""
        End Try

        Return xPercorso
    End Function

    Private Sub CaricaDati()
        ' Without a current cover key every field is blanked, and saving will create a new row.
        If ClassMain.AppStato.copertina = "" Then
            txtTitolo.Text = ""
            txtFile.Text = ""
            txtPercorso.Text = ""
            txtSocieta.Text = ""
            txtPittIstr.Text = ""
            txtMisRi.Text = ""
        End If

        'imposta dati copertina
        If ClassMain.AppStato.copertina <> "" Then
            ' Lookup is by copCodice; when no row matches, the fields keep whatever they held
            ' before.
            Dim dt As XSalvataggio.CopertineRow = ClassMain.dlSalvataggio.dsSalvataggio.Copertine.FindBycopCodice(ClassMain.AppStato.copertina)
            If Not dt Is Nothing Then
                'imposta dati copertina
                txtTitolo.Text = dt.copTitolo
                txtFile.Text = dt.copFile
                txtPercorso.Text = dt.copPercorso
                txtSocieta.Text = dt.copAzienda
                txtMisRi.Text = dt.testoStMisRi
                txtPittIstr.Text = dt.testoStPittIstr
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns 1 for valid data and 0 otherwise; the Try body only assigns 1, so the result is 1
    ''' for any input.
    ''' </summary>
    Private Function ControllaDati() As Integer
        Dim xRis As Integer = 0

        Try
            'per ora torna un esito positivo indipendentemente dai dati inseriti
            xRis = 1
        Catch ex As Exception
            xRis = 0
        End Try

        Return xRis
    End Function

    Private Sub SalvaDati()
        Try
            ' For a new cover, the row is inserted, written and accepted, and AppStato is then set
            ' to "copertina", so the update block below runs in the same call, finds the row and
            ' sees no differing fields.
            If ClassMain.AppStato.copertina = "" Then
                'aggiunge nuova copertina al dataset, al datatable, alla connessione e all'adapter
                Dim dr As XSalvataggio.CopertineRow = ClassMain.dlSalvataggio.dsSalvataggio.Copertine.NewCopertineRow()

                'imposta valori copertina
                dr.copTitolo = txtTitolo.Text
                dr.copFile = txtFile.Text
                dr.copPercorso = txtPercorso.Text
                dr.copAzienda = txtSocieta.Text
                ' The key is the fixed text "copertina", so this path creates at most one row with
                ' that key.
                dr.copCodice = "copertina"
                dr.immZoneFile = ""
                dr.testoStMisRi = txtMisRi.Text
                dr.testoStPittIstr = txtPittIstr.Text
                ClassMain.dlSalvataggio.dsSalvataggio.Copertine.AddCopertineRow(dr)

                'scrive nuova riga nella tabella del database
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daCopertine, ClassMain.dlSalvataggio.dsSalvataggio.Copertine, dr)
                ' AcceptChanges marks the inserted row as unchanged so the later adapter Update
                ' does not insert it a second time.
                ClassMain.dlSalvataggio.dsSalvataggio.Copertine.AcceptChanges()

                'imposta appstato per nuova copertina
                ClassMain.AppStato.copertina = "copertina"
            End If

            'modifica dati copertina
            If ClassMain.AppStato.copertina <> "" Then
                Dim dt As XSalvataggio.CopertineRow = ClassMain.dlSalvataggio.dsSalvataggio.Copertine.FindBycopCodice(ClassMain.AppStato.copertina)

                'imposta dati copertina
                If Not dt Is Nothing Then
                    ' Each column is assigned only when the text differs from the stored value, so
                    ' a save with no edits leaves the row as loaded.
                    If txtTitolo.Text <> dt.copTitolo Then
                        dt.copTitolo = txtTitolo.Text
                    End If
                    If txtFile.Text <> dt.copFile Then
                        dt.copFile = txtFile.Text
                    End If
                    If txtPercorso.Text <> dt.copPercorso Then
                        dt.copPercorso = txtPercorso.Text
                    End If
                    If txtSocieta.Text <> dt.copAzienda Then
                        dt.copAzienda = txtSocieta.Text
                    End If
                    If txtMisRi.Text <> dt.testoStMisRi Then
                        dt.testoStMisRi = txtMisRi.Text
                    End If
                    If txtPittIstr.Text <> dt.testoStPittIstr Then
                        dt.testoStPittIstr = txtPittIstr.Text
                    End If
                Else
                    ' A missing row stops the save with an error and leaves the form open without
                    ' writing.
                    MessageBox.Show("Copertina non trovata: " & ClassMain.AppStato.copertina, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                'scrive modifiche nel database
                ClassMain.dlSalvataggio.daCopertine.Update(ClassMain.dlSalvataggio.dsSalvataggio.Copertine)
                ClassMain.dlSalvataggio.dsSalvataggio.Copertine.AcceptChanges()
            End If

            ' The form closes only when the save succeeds; any exception shows its full text and
            ' keeps the form open so the data is not lost.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
