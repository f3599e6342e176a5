''' <summary>
''' Dialog for adding or editing one row of the Direttive table, chosen by ClassMain.AppStato.dirId:
''' -1 starts a blank new entry, -2 starts a new entry prefilled from
''' ClassMain.eleArchivioDirettive, and a positive value edits the row with that id. CaricaDati
''' fills the text boxes on load. OK runs ControllaDati, then the duplicate check, then SalvaDati,
''' which writes through daDirettive and closes the form only when no exception occurs. Callers must
''' set dirId before showing the form, and SalvaDati leaves it set to the saved row's id.
''' </summary>
Public Class FrmEditQuadroDirettive
    ''' <summary>
    ''' True until the tab control first gets focus, so the caret is placed in txtRiferimento once
    ''' rather than on every later focus.
    ''' </summary>
    Dim flagprimofocus As Boolean = True

    Private Sub FrmEditQuadroDirettive_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Size and position come from ClassMain helpers before any data is loaded.
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 600)
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)
        CaricaDati()
    End Sub

    Private Sub utcEditQuadroDirettive_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditQuadroDirettive.GotFocus
        Try
            If flagprimofocus Then
                flagprimofocus = False
                txtRiferimento.Focus()
                txtRiferimento.SelectionStart = 0
                txtRiferimento.SelectionLength = 0
            End If
        Catch ex As Exception
            'tanto per
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Nothing is saved unless the Ordine text is numeric; ControllaDati also rewrites that
        ' text as a whole number.
        If Me.ControllaDati = 1 Then
            ' The current dirId is passed so that, when editing, the row's own reference is not
            ' counted as a duplicate. Button2 makes "No" the default answer.
            If Me.getIsDirettiveDuplicata(Me.txtRiferimento.Text, ClassMain.AppStato.dirId) Then
                Dim bottoni As MessageBoxButtons = MessageBoxButtons.YesNo
                Dim result As DialogResult = MessageBox.Show(Me, "La direttiva è già presente nel quadro normativo, procedere con l'operazione?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, bottoni, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If result = DialogResult.Yes Then
                    Me.SalvaDati()
                End If
            Else
                Me.SalvaDati()
            End If
        End If
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

#Region " Metodi "

    ''' <summary>
    ''' Each of the three dirId cases sets the form title. Any other value leaves the fields as
    ''' designed.
    ''' </summary>
    Private Sub CaricaDati()
        If (ClassMain.AppStato.dirId = -1) Then
            Me.txtOrdine.Text = Me.getMaxOrdine.ToString
            Me.txtRiferimento.Text = ""
            Me.txtTitolo.Text = ""

            'Titolo della form
            Me.Text = "Nuovo"

        End If

        If (ClassMain.AppStato.dirId = -2) Then
            Me.txtOrdine.Text = Me.getMaxOrdine.ToString
            Me.txtRiferimento.Text = ClassMain.eleArchivioDirettive.adRiferimento
            Me.txtTitolo.Text = ClassMain.eleArchivioDirettive.adTitolo

            'Titolo della form
            Me.Text = "Nuovo"

        End If
        ' If no row has this id, the fields keep their designer values but the title still reads
        ' "Modifica".
        If ClassMain.AppStato.dirId > 0 Then
            Dim newRow As XSalvataggio.DirettiveRow
            newRow = ClassMain.dlSalvataggio.dsSalvataggio.Direttive.FindBydirId(ClassMain.AppStato.dirId)
            If Not (newRow Is Nothing) Then
                Me.txtOrdine.Text = newRow.dirOrdine.ToString
                Me.txtRiferimento.Text = newRow.dirRiferimento
                Me.txtTitolo.Text = newRow.dirTitolo
            End If

            'Titolo della form
            Me.Text = "Modifica"
        End If
    End Sub

    ''' <summary>
    ''' Returns the largest dirOrdine plus the incrOrdine preference. For example, orders 10, 20 and
    ''' 30 with incrOrdine 10 give 40. An empty table gives incrOrdine alone. Any read or conversion
    ''' error gives 0.
    ''' </summary>
    Private Function getMaxOrdine() As Integer
        Dim retval As Integer = 0
        Try
            Dim i As Integer
            For i = 0 To ClassMain.dlSalvataggio.dsSalvataggio.Direttive.Rows.Count - 1
                If CInt(ClassMain.dlSalvataggio.dsSalvataggio.Direttive.Item(i)("dirOrdine")) > retval Then
                    retval = CInt(ClassMain.dlSalvataggio.dsSalvataggio.Direttive.Item(i)("dirOrdine"))
                End If
            Next
            retval = retval + ClassMain.AppPreferenze.incrOrdine
        Catch ex As Exception
            retval = 0
        End Try
        Return retval
    End Function

    Private Function ControllaDati() As Integer
        Dim bRet As Integer = 0
        Try
            If Not ClassMain.isNumeric(Me.txtOrdine.Text) Then
                MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Try
            End If
            ' Truncates toward zero so that SalvaDati's Int32.Parse accepts the text, e.g. "12.7"
            ' becomes "12". A value outside the Int32 range passes here but throws in SalvaDati,
            ' where it is shown as an error.
            Me.txtOrdine.Text = Decimal.Truncate(Decimal.Parse(Me.txtOrdine.Text)).ToString
            bRet = 1
        Catch ex As Exception
            bRet = 0
        End Try
        Return bRet
    End Function

    Private Sub SalvaDati()
        Try
            ' Both new-entry modes insert the same way. Only CaricaDati treats -1 and -2
            ' differently.
            If ClassMain.AppStato.dirId = -1 Or ClassMain.AppStato.dirId = -2 Then
                Dim newRow As XSalvataggio.DirettiveRow
                newRow = ClassMain.dlSalvataggio.dsSalvataggio.Direttive.NewDirettiveRow
                newRow.dirOrdine = Int32.Parse(Me.txtOrdine.Text)
                newRow.dirRiferimento = Me.txtRiferimento.Text
                newRow.dirTitolo = Me.txtTitolo.Text
                ' A new row always gets an empty dirTipo rather than null.
                newRow.dirTipo = ""

                ClassMain.dlSalvataggio.dsSalvataggio.Direttive.AddDirettiveRow(newRow)
                ' The row is written to the store first and only then marked unchanged. If Update
                ' throws, the new row is taken out of the table, AcceptChanges is skipped, the error
                ' is shown and the form stays open.
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daDirettive, ClassMain.dlSalvataggio.dsSalvataggio.Direttive, newRow)
                ClassMain.dlSalvataggio.dsSalvataggio.Direttive.AcceptChanges()

                ' After this, dirId holds the new row's id. If that id is positive, the edit block
                ' below also runs on the same row, finds every field already equal, and calls
                ' Update once more.
                ClassMain.AppStato.dirId = newRow.dirId
            End If

            If ClassMain.AppStato.dirId > 0 Then
                Dim newRow As XSalvataggio.DirettiveRow
                newRow = ClassMain.dlSalvataggio.dsSalvataggio.Direttive.FindBydirId(ClassMain.AppStato.dirId)
                If Not (newRow Is Nothing) Then
                    ' Each field is assigned only when the form text differs from the stored
                    ' value.
                    If Not Int32.Parse(Me.txtOrdine.Text) = newRow.dirOrdine Then
                        newRow.dirOrdine = Int32.Parse(Me.txtOrdine.Text)
                    End If
                    If Not Me.txtRiferimento.Text = newRow.dirRiferimento Then
                        newRow.dirRiferimento = Me.txtRiferimento.Text
                    End If
                    If Not Me.txtTitolo.Text = newRow.dirTitolo Then
                        newRow.dirTitolo = Me.txtTitolo.Text
                    End If
                    ' A null dirTipo on an existing row is replaced with an empty string before
                    ' the update.
                    If newRow.IsdirTipoNull Then
                        newRow.dirTipo = ""
                    End If

                End If
                ClassMain.dlSalvataggio.daDirettive.Update(ClassMain.dlSalvataggio.dsSalvataggio.Direttive)
                ClassMain.dlSalvataggio.dsSalvataggio.Direttive.AcceptChanges()
            End If
            ' Reached only when nothing above threw. On an exception, the full exception text is
            ' shown and the dialog stays open.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True if any row with a different dirId has exactly this reference. Any error while
    ''' reading rows returns False, so the save goes ahead without asking.
    ''' </summary>
    Private Function getIsDirettiveDuplicata(ByVal riferimento As String, ByVal id As Integer) As Boolean
        Dim retval As Boolean = False
        Try
            Dim i As Integer
            For i = 0 To ClassMain.dlSalvataggio.dsSalvataggio.Direttive.Rows.Count - 1
                If CInt(ClassMain.dlSalvataggio.dsSalvataggio.Direttive.Item(i)("dirId")) <> id Then
                    If CStr(ClassMain.dlSalvataggio.dsSalvataggio.Direttive.Item(i)("dirRiferimento")) = riferimento Then
                        retval = True
                    End If
                End If
            Next
        Catch ex As Exception
            retval = False
        End Try
        Return retval
    End Function

#End Region


End Class
