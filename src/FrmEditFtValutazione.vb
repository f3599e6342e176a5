' A dialog for creating or editing one evaluation row of the FtValutazione table held in
' dlSalvataggio.dsSalvataggio. AppStato.ftvId selects the mode: -1 means a new row, a positive id
' means editing the row with that id. On load the form sizes itself, sets fonts, fills the text
' boxes through CaricaDati and refreshes the paste button. OK runs ControllaDati and then
' SalvaDati, which writes through daFtValutazione and closes the form. Copy and paste move the
' three text fields together through the clipboard, tagged with the marker in tipoCopiaIncolla.
Imports System.ComponentModel
Public Class FrmEditFtValutazione
    Private flagannullachiusuraform As Boolean = False
    ''' <summary>
    ''' Starts True so that the first focus on utcEditValutazioneFt moves the caret into
    ''' txtConformita; after that it stays False for the life of the form.
    ''' </summary>
    Private flagprimofocus As Boolean = True
    ''' <summary>
    ''' Marker that tags this form's clipboard payload; the paste button is enabled only while the
    ''' clipboard carries this type.
    ''' </summary>
    Dim tipoCopiaIncolla As String = "#DSVF3F"

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Steps run in this order: size and position, fonts, data, then the paste button, which
    ''' depends only on the clipboard.
    ''' </summary>
    Private Sub FrmEditFtValutazione_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'ridefinisce dimensioni e posizione della Form in base alle preferenze
        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 300)
        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)

        'ridefinisce font dei controlli
        Dim MyFont As Font = CreaFontdaPreferenze()
        txtConformita.Font = MyFont
        txtCommento.Font = MyFont
        txtSicurezza.Font = MyFont

        'carica dati da mostrare
        CaricaDati()

        'rende attivi o no i pulsanti copiaincolla sulla base del contenuto della clipboard
        GestoreCopiaIncollaTutto()
    End Sub

    Private Sub FrmEditFtValutazione_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Nothing sets the flag, so this check cancels no close.
        If flagannullachiusuraform = True Then
            ' annulla la chiusura
            e.Cancel = True
            flagannullachiusuraform = False
        End If

    End Sub


    ''' <summary>
    ''' Only the first focus event does anything: it sends focus to txtConformita with the caret at
    ''' the start and no selection. Later focus events leave the caret where the user put it.
    ''' </summary>
    Private Sub utcEditValutazioneFt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditValutazioneFt.GotFocus
        Try
            If flagprimofocus = True Then
                flagprimofocus = False
                txtConformita.Focus()
                txtConformita.SelectionStart = 0
                txtConformita.SelectionLength = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The form stays open when validation fails. SalvaDati closes it only after a save that
    ''' succeeds.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If ControllaDati() = 1 Then
            SalvaDati()
        End If
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

#Region "DataEntry"

    ''' <summary>
    ''' An id of 0, or any negative value other than -1, matches neither branch, so the fields and
    ''' the title keep their designer values. In edit mode the title is set even when no row is
    ''' found, and the boxes then stay as designed.
    ''' </summary>
    Private Sub CaricaDati()
        ' Pre-fills Ordine so a new row is placed after all existing ones.
        If AppStato.ftvId = -1 Then
            'nIl nuovo record viene inserito in coda a tutti
            txtOrdine.Text = getMaxOrdine.ToString
            txtConformita.Text = ""
            txtSicurezza.Text = ""
            txtCommento.Text = ""
            Me.Text = "Nuovo"
        End If
        If AppStato.ftvId > 0 Then
            Dim riga As XSalvataggio.FtValutazioneRow
            riga = dlSalvataggio.dsSalvataggio.FtValutazione.FindByftvId(AppStato.ftvId)
            If Not riga Is Nothing Then
                txtOrdine.Text = riga.ftvOrdine.ToString
                txtConformita.Text = riga.ftvEC
                txtSicurezza.Text = riga.ftvMA
                txtCommento.Text = riga.ftvCO
            End If
            Me.Text = "Modifica"
        End If
    End Sub

    ''' <summary>
    ''' Returns the highest ftvOrdine plus AppPreferenze.incrOrdine. For example, orders 10, 30 and
    ''' 20 with an increment of 10 give 40. An empty table, or one with only negative orders, gives
    ''' just the increment. Any exception, such as a null ftvOrdine that cannot be converted,
    ''' returns 0.
    ''' </summary>
    Private Function getMaxOrdine() As Integer
        Dim maxout As Integer = 0
        Try
            Dim vMax As Integer = dlSalvataggio.dsSalvataggio.FtValutazione.Rows.Count - 1
            For i As Integer = 0 To vMax Step +1
                If CType(dlSalvataggio.dsSalvataggio.FtValutazione(i).Item("ftvOrdine"), Integer) > maxout Then
                    maxout = CType(dlSalvataggio.dsSalvataggio.FtValutazione(i).Item("ftvOrdine"), Integer)
                End If
            Next
            maxout = maxout + AppPreferenze.incrOrdine
        Catch ex As Exception
            maxout = 0
        End Try
        Return maxout
    End Function

    ''' <summary>
    ''' Returns 1 when Ordine is valid and 0 otherwise. Exit Function leaves the implicit return
    ''' value at 0. Only Ordine is checked; the three text fields are accepted as typed.
    ''' </summary>
    Private Function ControllaDati() As Integer
        Dim outval As Integer = 0
        Dim vTesto As Boolean

        Try
            'ordine
            vTesto = isNumeric(txtOrdine.Text)
            If vTesto = False Then
                MessageBox.Show("Valore non valido per il campo Ordine", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                outval = 0
                Exit Function
            Else
                ' Rewrites the box as a whole number, so "12.7" becomes "12" and "-3.9" becomes
                ' "-3". SalvaDati can then parse it with Int32.Parse. A value outside the Int32
                ' range still throws there and is reported by SalvaDati's catch.
                txtOrdine.Text = Decimal.Truncate(Decimal.Parse(txtOrdine.Text)).ToString
            End If
            outval = 1

        Catch ex As Exception
            MessageBox.Show("Valore non valido per il campo Ordine", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            outval = 0
        End Try
        Return outval
    End Function

    ''' <summary>
    ''' Both branches can run in one call. After the insert, ftvId is replaced with the new row's
    ''' id. If that id is positive, the update block below finds the same row and saves it again
    ''' through daFtValutazione.Update.
    ''' </summary>
    Private Sub SalvaDati()
        Try
            ' crea nuovo record
            If AppStato.ftvId = -1 Then
                Dim riga As XSalvataggio.FtValutazioneRow = dlSalvataggio.dsSalvataggio.FtValutazione.NewFtValutazioneRow
                riga.ftvOrdine = Int32.Parse(txtOrdine.Text)
                riga.ftvEC = txtConformita.Text
                riga.ftvMA = txtSicurezza.Text
                riga.ftvCO = txtCommento.Text
                ' The new row is linked to the currently selected element through comCodice.
                ' Edited rows keep their existing link.
                riga.comCodice = ElementoSelezionato.eleComma
                dlSalvataggio.dsSalvataggio.FtValutazione.AddFtValutazioneRow(riga)
                ClassMain.AggiornaORipristina(dlSalvataggio.daFtValutazione, dlSalvataggio.dsSalvataggio.FtValutazione, riga)
                dlSalvataggio.dsSalvataggio.FtValutazione.AcceptChanges()
                ' Updates the shared state, so the caller can read the id of the row just
                ' inserted.
                AppStato.ftvId = riga.ftvId
            End If

            ' aggiorna il record
            If AppStato.ftvId > 0 Then
                Dim riga As XSalvataggio.FtValutazioneRow
                riga = dlSalvataggio.dsSalvataggio.FtValutazione.FindByftvId(AppStato.ftvId)
                If Not riga Is Nothing Then
                    ' Each column is assigned only when the text differs from the stored value.
                    If Int32.Parse(txtOrdine.Text) <> riga.ftvOrdine Then
                        riga.ftvOrdine = Int32.Parse(txtOrdine.Text)
                    End If
                    If txtConformita.Text <> riga.ftvEC Then
                        riga.ftvEC = txtConformita.Text
                    End If
                    If txtSicurezza.Text <> riga.ftvMA Then
                        riga.ftvMA = txtSicurezza.Text
                    End If
                    If txtCommento.Text <> riga.ftvCO Then
                        riga.ftvCO = txtCommento.Text
                    End If
                End If
                dlSalvataggio.daFtValutazione.Update(dlSalvataggio.dsSalvataggio.FtValutazione)
                dlSalvataggio.dsSalvataggio.FtValutazione.AcceptChanges()
            End If

            Me.Close()
        Catch err As Exception
            ' On any failure the full exception text is shown and the form stays open, so the user
            ' can retry or cancel.
            MessageBox.Show(err.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub


#End Region

#Region "CopiaIncollaTutt"

    Private Sub btnCopiaTutto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopiaTutto.Click
        CopiaTutto()
    End Sub

    Private Sub btnIncollaTutto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncollaTutto.Click
        IncollaTutto()
    End Sub

    ''' <summary>
    ''' Any occurrence of the marker inside a field gains a leading space, and IncollaTutto strips
    ''' that space when pasting. A field containing the marker therefore pastes back unchanged.
    ''' </summary>
    Private Sub CopiaTutto()
        ' copia nella clipboard
        Dim tstr As StrClipboard
        Try
            tstr.cliTipo = tipoCopiaIncolla
            tstr.cliTesto01 = Replace(txtConformita.Text, tipoCopiaIncolla, " " + tipoCopiaIncolla)
            tstr.cliTesto02 = Replace(txtSicurezza.Text, tipoCopiaIncolla, " " + tipoCopiaIncolla)
            tstr.cliTesto03 = Replace(txtCommento.Text, tipoCopiaIncolla, " " + tipoCopiaIncolla)
            Dim esito As Boolean = SetCD(tstr)
            ' Re-checks the clipboard right after writing, so the paste button becomes enabled
            ' when the write took effect.
            esito = GestoreCopiaIncollaTutto()
        Catch ex As Exception
        End Try
      End Sub

    ''' <summary>
    ''' Pastes only when the clipboard type matches the marker; any other type is ignored without a
    ''' message. The confirmation defaults to No. Ordine is never overwritten, only the three text
    ''' fields.
    ''' </summary>
    Private Sub IncollaTutto()
        Try
            If GestoreCopiaIncollaTutto() = True Then
                Dim tstr As StrClipboard
                tstr = GetCD()
                If tstr.cliTipo = tipoCopiaIncolla Then
                    ' chiede conferma se continuare, perde dati immessi
                    Dim myButtons As MessageBoxButtons = MessageBoxButtons.YesNo
                    Dim myResult As DialogResult = MessageBox.Show(Me, "Attenzione, questa operazione sostituirà tutti i dati inseriti in precedenza, procedere con l'operazione?", AppPreImpostazioni.nomeApplicazioneVisualizzazione, myButtons, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    If myResult = DialogResult.Yes Then
                        txtConformita.Text = Replace(tstr.cliTesto01, " " + tipoCopiaIncolla, tipoCopiaIncolla)
                        txtSicurezza.Text = Replace(tstr.cliTesto02, " " + tipoCopiaIncolla, tipoCopiaIncolla)
                        txtCommento.Text = Replace(tstr.cliTesto03, " " + tipoCopiaIncolla, tipoCopiaIncolla)
                    End If
                End If
            Else
                MessageBox.Show("Non è possibile completare l'operazione", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
        End Try
      End Sub

    ''' <summary>
    ''' Sets btnIncollaTutto.Enabled and returns the same result, so callers use it both to refresh
    ''' the UI and as a gate before pasting. Any exception is treated as "nothing to paste".
    ''' </summary>
    Private Function GestoreCopiaIncollaTutto() As Boolean
        Dim esito As Boolean = False
        Try
            If CheckTipoCD(tipoCopiaIncolla) = True Then
                btnIncollaTutto.Enabled = True
                esito = True
            Else
                btnIncollaTutto.Enabled = False
                esito = False
            End If
        Catch ex As Exception
            esito = False
        End Try
        Return esito

    End Function


#End Region
End Class
