''' <summary>
''' Form Edit Revisione
''' </summary>
''' <remarks>
''' 	Form per l'editing di elementi Revisione.
''' </remarks>
Public Class FrmEditTabellaRevisioni
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    'Richiesto da Progettazione Windows Form
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent

    End Sub

#End Region

#Region "Eventi Form"


    ''' <summary>
    ''' Proprietà FlagPrimoFocus, utilizzata durante l'evento GotFocus.
    ''' </summary>
    Dim flagprimofocus As Boolean = True

    ' -------------------------------------------------------------------------------
    ' Evento Load Form.
    ' -------------------------------------------------------------------------------
    Private Sub FrmEditTabellaRevisioni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Width and height are set first because the two positioning calls below read the new
        ' Me.Width and Me.Height.
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 600)
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        ' Fields are filled only after the form has its final size and position.
        Call CaricaDati()
    End Sub

#End Region

#Region "Eventi Controlli"
    ' --------------------------------------------------------------------------------
    ' Evento GotFocus controllo utcEditQuadroNormativo.
    ' --------------------------------------------------------------------------------
    Private Sub utcEditQuadroNormativo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditQuadroNormativo.GotFocus
        Try
            ' flagprimofocus starts True, so only the first time utcEditQuadroNormativo gets focus
            ' is it moved to txtNumero with the caret at the start and no text selected; later
            ' focus on that control is left alone. Any exception here is ignored.
            If flagprimofocus Then
                flagprimofocus = False
                txtNumero.Focus()
                txtNumero.SelectionStart = 0
                txtNumero.SelectionLength = 0
            End If
        Catch excG As System.Exception
        End Try

    End Sub

    ' --------------------------------------------------------------------------------
    ' Evento Click Bottone BtnOk.
    ' --------------------------------------------------------------------------------
    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' ControllaDati returns 1 only when the Ordine field is valid; on 0 nothing is saved and
        ' the form stays open.
        If ControllaDati() = 1 Then
            Call SalvaDati()
        End If
    End Sub

    ' --------------------------------------------------------------------------------
    ' Evento Click Bottone BtnAnnulla.
    ' --------------------------------------------------------------------------------
    Private Sub btnAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Call Me.Close()
    End Sub

#End Region

#Region "Metodi Form"

    ' --------------------------------------------------------------------------------
    ' Carica Dati nel Form.
    ' --------------------------------------------------------------------------------
    Private Sub CaricaDati()

        'nuovo
        If ClassMain.AppStato.revId = -1 Then
            ' A new revision is proposed with the next free order value and empty text fields.
            txtOrdine.Text = getMaxOrdine().ToString
            txtNumero.Text = ""
            txtData.Text = ""
            txtNote.Text = ""
            txtPreparato.Text = ""
            txtVerificato.Text = ""
            txtApprovato.Text = ""
            Me.Text = "Nuovo"
        End If

        ' A revId of 0, or negative other than -1, matches neither branch, so the fields keep
        ' their designer values and the title is not changed.
        If ClassMain.AppStato.revId > 0 Then
            Dim rigaRevisione As XSalvataggio.RevisioniRow
            ' If no row has this id the fields stay as they are, but the title still becomes
            ' "Modifica".
            rigaRevisione = ClassMain.dlSalvataggio.dsSalvataggio.Revisioni.FindByrevId(ClassMain.AppStato.revId)
            If (Not rigaRevisione Is Nothing) Then
                txtOrdine.Text = rigaRevisione.revOrdine.ToString
                txtNumero.Text = rigaRevisione.revNumero
                txtData.Text = rigaRevisione.revData
                txtNote.Text = rigaRevisione.revNote
                txtPreparato.Text = rigaRevisione.revPreparato
                txtVerificato.Text = rigaRevisione.revVerificato
                txtApprovato.Text = rigaRevisione.revApprovato
            End If
            Me.Text = "Modifica"
        End If
    End Sub

    ' --------------------------------------------------------------------------------
    ' Ricerca lultimo ordine utilizzato e restituisce il prossimo
    ' --------------------------------------------------------------------------------
    Private Function getMaxOrdine() As Integer
        Dim res As Integer = 0

        Try
            ' Scans every row of Revisioni for the largest revOrdine; res starts at 0, so an empty
            ' table or one with only negative orders yields just the increment.
            Dim ultimo As Integer = ClassMain.dlSalvataggio.dsSalvataggio.Revisioni.Rows.Count - 1
            For i As Integer = 0 To ultimo
                If CInt(ClassMain.dlSalvataggio.dsSalvataggio.Revisioni.Item(i).Item("revOrdine")) > res Then
                    res = CInt(ClassMain.dlSalvataggio.dsSalvataggio.Revisioni.Item(i).Item("revOrdine"))
                End If
            Next
            ' Example: orders 10, 30 and 20 with incrOrdine 10 give 30 + 10 = 40.
            res = res + ClassMain.AppPreferenze.incrOrdine
        Catch ex As Exception
            ' Any error in the scan, such as a revOrdine that CInt cannot convert, returns 0
            ' rather than the increment.
            res = 0
        End Try

        Return res
    End Function


    ' --------------------------------------------------------------------------------
    ' Controlla dati immessi nel Form.
    ' --------------------------------------------------------------------------------
    Private Function ControllaDati() As Integer
        Dim res As Integer

        Try
            ' A non-numeric Ordine shows an error and leaves res at its default of 0.
            If Not (ClassMain.isNumeric(txtOrdine.Text)) Then
                MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                ' Exit Try skips the res = 1 below, so the caller sees the field as invalid.
                Exit Try

            Else
                ' The value is written back with its decimals cut off, so "12.7" becomes "12" and
                ' "-3.9" becomes "-3"; SalvaDati relies on this because it reads the field with
                ' Integer.Parse.
                txtOrdine.Text = Decimal.Truncate(Decimal.Parse(txtOrdine.Text)).ToString
            End If

            res = 1
        Catch ex As Exception
            ' If Decimal.Parse fails the result is 0 with no message shown.
            res = 0
        End Try

        ControllaDati = res
    End Function


    ' --------------------------------------------------------------------------------
    ' Salva Dati della Revisione.
    ' --------------------------------------------------------------------------------
    Private Sub SalvaDati()
        Try
            'nuovo
            If ClassMain.AppStato.revId = -1 Then
                Dim rigaTipoQuadroNormativoNew As XSalvataggio.RevisioniRow
                ' A new row is used when the form was opened with revId -1.
                rigaTipoQuadroNormativoNew = ClassMain.dlSalvataggio.dsSalvataggio.Revisioni.NewRevisioniRow

                rigaTipoQuadroNormativoNew.revOrdine = Integer.Parse(txtOrdine.Text)
                rigaTipoQuadroNormativoNew.revNumero = txtNumero.Text
                rigaTipoQuadroNormativoNew.revData = txtData.Text
                rigaTipoQuadroNormativoNew.revNote = txtNote.Text
                rigaTipoQuadroNormativoNew.revPreparato = txtPreparato.Text
                rigaTipoQuadroNormativoNew.revVerificato = txtVerificato.Text
                rigaTipoQuadroNormativoNew.revApprovato = txtApprovato.Text

                ClassMain.dlSalvataggio.dsSalvataggio.Revisioni.AddRevisioniRow(rigaTipoQuadroNormativoNew)
                ' The new row is passed to ClassMain.AggiornaORipristina together with the data
                ' adapter and the table before the table's changes are accepted.
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daRevisioni, ClassMain.dlSalvataggio.dsSalvataggio.Revisioni, rigaTipoQuadroNormativoNew)
                ClassMain.dlSalvataggio.dsSalvataggio.Revisioni.AcceptChanges()
                ' The id of the stored row is copied back to AppStato.revId so the rest of the
                ' program sees the new revision as the current one.
                ClassMain.AppStato.revId = rigaTipoQuadroNormativoNew.revId
            End If

            ' After an insert this block also runs if the new id is positive; its fields already
            ' match the form, so no field is reassigned.
            If ClassMain.AppStato.revId > 0 Then
                Dim rigaTipoQuadroNormativo As XSalvataggio.RevisioniRow
                rigaTipoQuadroNormativo = ClassMain.dlSalvataggio.dsSalvataggio.Revisioni.FindByrevId(ClassMain.AppStato.revId)
                If (Not rigaTipoQuadroNormativo Is Nothing) Then

                    ' Each field is assigned only when the form value differs from the stored one.
                    If Integer.Parse(txtOrdine.Text) <> rigaTipoQuadroNormativo.revOrdine Then
                        rigaTipoQuadroNormativo.revOrdine = Integer.Parse(txtOrdine.Text)
                    End If
                    If txtNumero.Text <> rigaTipoQuadroNormativo.revNumero Then
                        rigaTipoQuadroNormativo.revNumero = txtNumero.Text
                    End If
                    If txtData.Text <> rigaTipoQuadroNormativo.revData Then
                        rigaTipoQuadroNormativo.revData = txtData.Text
                    End If
                    If txtNote.Text <> rigaTipoQuadroNormativo.revNote Then
                        rigaTipoQuadroNormativo.revNote = txtNote.Text
                    End If
                    If txtPreparato.Text <> rigaTipoQuadroNormativo.revPreparato Then
                        rigaTipoQuadroNormativo.revPreparato = txtPreparato.Text
                    End If
                    If txtVerificato.Text <> rigaTipoQuadroNormativo.revVerificato Then
                        rigaTipoQuadroNormativo.revVerificato = txtVerificato.Text
                    End If
                    If txtApprovato.Text <> rigaTipoQuadroNormativo.revApprovato Then
                        rigaTipoQuadroNormativo.revApprovato = txtApprovato.Text
                    End If
                End If

                ' Update sends all pending changes of the Revisioni table through daRevisioni,
                ' then AcceptChanges marks them as saved; this runs even when no row with the id
                ' was found.
                ClassMain.dlSalvataggio.daRevisioni.Update(ClassMain.dlSalvataggio.dsSalvataggio.Revisioni)
                ClassMain.dlSalvataggio.dsSalvataggio.Revisioni.AcceptChanges()
            End If

            ' The form closes only when every step above succeeded.
            Call Me.Close()
        Catch ex As Exception
            ' On any error the full exception text is shown and the form stays open, so the user
            ' can correct the fields and press OK again.
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

#End Region

End Class
