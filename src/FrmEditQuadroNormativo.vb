''' <summary>
''' Inserts or edits one row of the Norme table in the shared ClassMain.dlSalvataggio dataset,
''' picking the mode from ClassMain.AppStato.norId: -1 starts a blank new norm, -2 starts a new norm
''' prefilled from ClassMain.eleArchivioNorme, and a positive value edits that row. On load the form
''' is sized and placed, then CaricaDati fills the fields. On OK, ControllaDati checks the order
''' field, getIsNormaDuplicata looks for the same reference in other rows and asks for confirmation,
''' and SalvaDati writes the row and closes the form.
''' </summary>
Public Class FrmEditQuadroNormativo

    ''' <summary>
    ''' Makes the focus move to txtRiferimento happen only on the first GotFocus of the tab control,
    ''' not each time focus comes back to it.
    ''' </summary>
    Private flagprimofocus As Boolean = True

    Private Sub FrmEditQuadroNormativo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Size is set before position so PosizioneFormOriz and PosizioneFormVert get the final
        ' width and height.
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 600)
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)
        CaricaDati()
    End Sub

    Private Sub utcEditQuadroNormativo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditQuadroNormativo.GotFocus
        Try
            If Me.flagprimofocus Then
                Me.flagprimofocus = False
                Me.txtRiferimento.Focus()
                ' Leaves the caret at the start with nothing selected.
                Me.txtRiferimento.SelectionStart = 0
                Me.txtRiferimento.SelectionLength = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If Me.ControllaDati() = 1 Then
            ' The current norId is passed so that an edited row does not count as a duplicate of
            ' itself. No is the default button, so pressing Enter cancels the save.
            If getIsNormaDuplicata(Me.txtRiferimento.Text, ClassMain.AppStato.norId) Then
                Dim messaggio As DialogResult = MessageBox.Show(Me, "La norma è già presente nel quadro normativo, procedere con l'operazione?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If messaggio = DialogResult.Yes Then
                    SalvaDati()
                End If
            Else
                SalvaDati()
            End If
        End If
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    'funzioni private
    Private Sub CaricaDati()
        If ClassMain.AppStato.norId = -1 Then
            'nuovo inserimento
            Me.txtOrdine.Text = Me.getMaxOrdine.ToString
            Me.txtRiferimento.Text = ""
            Me.txtTitolo.Text = ""
            Me.txtTipo.Text = ""
            Me.Text = "Nuovo"
        End If
        If ClassMain.AppStato.norId = -2 Then
            'inserimento nuova norma da sezione ParteGenerale o ParteSpecifica
            Me.txtOrdine.Text = Me.getMaxOrdine.ToString
            Me.txtRiferimento.Text = ClassMain.eleArchivioNorme.anRiferimento
            Me.txtTitolo.Text = ClassMain.eleArchivioNorme.anTitolo
            Me.txtTipo.Text = ClassMain.eleArchivioNorme.anTipo
            Me.Text = "Nuovo"
        End If

        ' If no row has this id, the fields keep their current contents but the title still reads
        ' Modifica.
        If ClassMain.AppStato.norId > 0 Then
            Dim dr As XSalvataggio.NormeRow
            dr = ClassMain.dlSalvataggio.dsSalvataggio.Norme.FindBynorId(ClassMain.AppStato.norId)
            If Not dr Is Nothing Then
                Me.txtOrdine.Text = dr.norOrdine.ToString
                Me.txtRiferimento.Text = dr.norRiferimento
                Me.txtTitolo.Text = dr.norTitolo
                Me.txtTipo.Text = dr.norTipo
            End If
            Me.Text = "Modifica"
        End If
    End Sub

    ''' <summary>
    ''' Example: orders 10, 30 and 20 with incrOrdine 10 give 40. An empty table gives just
    ''' incrOrdine. If any value fails to convert to an integer, the result is 0.
    ''' </summary>
    Private Function getMaxOrdine() As Integer
        getMaxOrdine = 0
        Try
            For i As Integer = 0 To ClassMain.dlSalvataggio.dsSalvataggio.Norme.Rows.Count - 1
                If CInt(ClassMain.dlSalvataggio.dsSalvataggio.Norme(i)("norOrdine")) > getMaxOrdine Then
                    getMaxOrdine = CInt(ClassMain.dlSalvataggio.dsSalvataggio.Norme(i)("norOrdine"))
                End If
            Next
            getMaxOrdine = getMaxOrdine + ClassMain.AppPreferenze.incrOrdine
        Catch ex As Exception
            getMaxOrdine = 0
        End Try
    End Function

    ''' <summary>
    ''' Returns 1 only when Ordine is numeric. The other fields are not checked, so empty values are
    ''' accepted.
    ''' </summary>
    Private Function ControllaDati() As Integer
        ControllaDati = 0
        Try
            'controllo il campo ordine
            If Not ClassMain.isNumeric(Me.txtOrdine.Text) Then
                MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Function
            Else
                ' Drops the fraction, so a value such as 12.7 becomes 12. This way Int32.Parse in
                ' SalvaDati gets an integer string. A value too large for Int32 still throws there
                ' and is reported by SalvaDati's handler.
                Me.txtOrdine.Text = Decimal.Truncate(Decimal.Parse(Me.txtOrdine.Text)).ToString
            End If

            ControllaDati = 1
        Catch ex As Exception
            ControllaDati = 0
        End Try
    End Function

    Private Sub SalvaDati()
        Try
            ' Both insert modes build the new row from the form fields.
            If ClassMain.AppStato.norId = -1 Or ClassMain.AppStato.norId = -2 Then
                Dim dr As XSalvataggio.NormeRow
                dr = ClassMain.dlSalvataggio.dsSalvataggio.Norme.NewNormeRow
                dr.norOrdine = Int32.Parse(Me.txtOrdine.Text)
                dr.norRiferimento = Me.txtRiferimento.Text
                dr.norTitolo = Me.txtTitolo.Text
                dr.norTipo = Me.txtTipo.Text
                ClassMain.dlSalvataggio.dsSalvataggio.Norme.AddNormeRow(dr)
                ' Passes the adapter, the table and the new row to AggiornaORipristina, then marks
                ' the table's changes as accepted.
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daNorme, ClassMain.dlSalvataggio.dsSalvataggio.Norme, dr)
                ClassMain.dlSalvataggio.dsSalvataggio.Norme.AcceptChanges()
                ' norId is replaced by the new row's id. If that id is positive, the edit block
                ' below also runs for the same row and calls Update again.
                ClassMain.AppStato.norId = dr.norId
            End If

            If ClassMain.AppStato.norId > 0 Then
                Dim drCercato As XSalvataggio.NormeRow
                drCercato = ClassMain.dlSalvataggio.dsSalvataggio.Norme.FindBynorId(ClassMain.AppStato.norId)
                If Not drCercato Is Nothing Then
                    ' Each column is assigned only when its value differs from the form field.
                    If Int32.Parse(Me.txtOrdine.Text) <> drCercato.norOrdine Then
                        drCercato.norOrdine = Int32.Parse(Me.txtOrdine.Text)
                    End If
                    If Me.txtRiferimento.Text <> drCercato.norRiferimento Then
                        drCercato.norRiferimento = Me.txtRiferimento.Text
                    End If
                    If Me.txtTitolo.Text <> drCercato.norTitolo Then
                        drCercato.norTitolo = Me.txtTitolo.Text
                    End If
                    If Me.txtTipo.Text <> drCercato.norTipo Then
                        drCercato.norTipo = Me.txtTipo.Text
                    End If
                End If
                ' Sends the table's pending changes to the data source through daNorme, then
                ' accepts them locally.
                ClassMain.dlSalvataggio.daNorme.Update(ClassMain.dlSalvataggio.dsSalvataggio.Norme)
                ClassMain.dlSalvataggio.dsSalvataggio.Norme.AcceptChanges()
            End If
            ' The form closes only when saving succeeds. On an exception it stays open and shows
            ' the full exception text.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Scans every row whose norId differs from id and compares norRiferimento with the = operator.
    ''' Any exception during the scan yields False, so the confirmation prompt is skipped.
    ''' </summary>
    Private Function getIsNormaDuplicata(ByVal riferimento As String, ByVal id As Integer) As Boolean
        getIsNormaDuplicata = False
        Try
            For i As Integer = 0 To ClassMain.dlSalvataggio.dsSalvataggio.Norme.Rows.Count - 1
                If CInt(ClassMain.dlSalvataggio.dsSalvataggio.Norme(i)("norId")) <> id Then
                    If CStr(ClassMain.dlSalvataggio.dsSalvataggio.Norme(i)("norRiferimento")) = riferimento Then
                        getIsNormaDuplicata = True
                    End If
                End If
            Next
        Catch ex As Exception
            getIsNormaDuplicata = False
        End Try
    End Function

End Class
