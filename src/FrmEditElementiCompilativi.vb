''' <summary>
''' Lets the user edit the value of the element whose key is AppStato.ecCodice. On load it sizes and
''' positions the form and applies the preference font. It then reads the tab label, length limit,
''' help and example from the dlModulo row, and fills the text box from the dlSalvataggio row. OK
''' writes the text back through SalvaElementoCompilativo, while Cancel closes without writing. Load
''' and save both look rows up by AppStato.ecCodice, so that key must be set before the form opens.
''' </summary>
Public Class FrmEditElementiCompilativi

    Private Sub FrmEditElementiCompilativi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, MinimumSize.Width, MaximumSize.Width, 300)
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, MinimumSize.Height, MaximumSize.Height, 300)

        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)

        Dim _Font As Font = CreaFontdaPreferenze()

        txtElementoCompilativo.Font = _Font
        txtAiuto.Font = _Font
        txtEsempio.Font = _Font

        Dim rwSalvataggio As XSalvataggio.ElementiCompilativiRow
        ' The module row supplies the field's metadata; if it is missing, the field can be viewed
        ' but not confirmed.
        Dim rwModulo As XModulo.ElementiCompilativiRow = dlModulo.dsModulo.ElementiCompilativi.FindByecCodice(AppStato.ecCodice)

        If Not rwModulo Is Nothing Then
            txtElementoCompilativo.MaxLength = 32767
            ' Only a size from 1 to 32767 overrides the default limit. For example, 500 gives 500,
            ' while 0 or 40000 leave it at 32767.
            If rwModulo.ecDimensione > 0 And rwModulo.ecDimensione < 32768 Then
                txtElementoCompilativo.MaxLength = rwModulo.ecDimensione
            End If
            utcEditElementiCompilativi.Tabs(0).Text = "Modifica"
            utcEditElementiCompilativi.Tabs(0).Text = rwModulo.ecEtichetta
            ' The Help and Example tabs are shown only when their text is non-empty, so empty
            ' metadata hides them.
            If rwModulo.ecAiuto <> "" Then
                txtAiuto.Text = rwModulo.ecAiuto.ToString
                utcEditElementiCompilativi.Tabs(1).Visible = True
            Else
                txtAiuto.Text = ""
                utcEditElementiCompilativi.Tabs(1).Visible = False
            End If
            If rwModulo.ecEsempio <> "" Then
                txtEsempio.Text = rwModulo.ecEsempio.ToString
                utcEditElementiCompilativi.Tabs(2).Visible = True
            Else
                txtEsempio.Text = ""
                utcEditElementiCompilativi.Tabs(2).Visible = False
            End If
        Else
            ' With no module row, OK stays disabled, but any saved value below is still loaded
            ' into the text box.
            btnOk.Enabled = False
        End If

        ' The saved value is independent of the module row; when no saved row exists, the box
        ' starts empty.
        rwSalvataggio = dlSalvataggio.dsSalvataggio.ElementiCompilativi.FindByecCodice(AppStato.ecCodice)
        If Not rwSalvataggio Is Nothing Then
            txtElementoCompilativo.Text = rwSalvataggio.ecValore.ToString
        Else
            txtElementoCompilativo.Text = ""
        End If

    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        ' Nothing in either dataset is touched here, so any typing is discarded.
        Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        SalvaElementoCompilativo()
    End Sub

    ''' <summary>
    ''' Lets the focus redirect below run only the first time the tab control gets focus, so later
    ''' returns to the control don't move the caret.
    ''' </summary>
    Dim flagprimofocus As Boolean = True
    Private Sub utcEditElementiCompilativi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditElementiCompilativi.GotFocus
        Try
            If flagprimofocus Then
                flagprimofocus = False
                txtElementoCompilativo.Focus()
                txtElementoCompilativo.SelectionStart = 0
                txtElementoCompilativo.SelectionLength = 0
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes the text to both the module row and the saved row, creating the saved row under
    ''' ecCodice when none exists. Any exception restores the previous values, shows the error
    ''' and leaves the form open.
    ''' </summary>
    Private Sub SalvaElementoCompilativo()
        Dim rwModulo As XModulo.ElementiCompilativiRow = Nothing
        Dim rwSalvataggio As XSalvataggio.ElementiCompilativiRow = Nothing
        Dim noteUtentePrecedenti As Object = Nothing
        Try

            rwModulo = dlModulo.dsModulo.ElementiCompilativi.FindByecCodice(AppStato.ecCodice)
            If Not rwModulo Is Nothing Then
                ' Read through the indexer so the old value can be put back in the Catch block. A
                ' database null comes back as DBNull, not Nothing.
                noteUtentePrecedenti = rwModulo("ecNoteUtente")
                rwModulo.ecNoteUtente = txtElementoCompilativo.Text.ToString
            End If
            rwSalvataggio = dlSalvataggio.dsSalvataggio.ElementiCompilativi.FindByecCodice(AppStato.ecCodice)
            If Not rwSalvataggio Is Nothing Then
                rwSalvataggio.ecValore = txtElementoCompilativo.Text.ToString
            Else
                rwSalvataggio = dlSalvataggio.dsSalvataggio.ElementiCompilativi.NewElementiCompilativiRow
                rwSalvataggio.ecCodice = AppStato.ecCodice
                rwSalvataggio.ecValore = txtElementoCompilativo.Text.ToString
                dlSalvataggio.dsSalvataggio.ElementiCompilativi.AddElementiCompilativiRow(rwSalvataggio)
            End If

            ' Only the saved table is pushed through the adapter; the module row change stays in
            ' dsModulo in memory. AcceptChanges must follow Update, because running it first would
            ' leave no pending changes to write.
            dlSalvataggio.daElementiCompilativi.Update(dlSalvataggio.dsSalvataggio.ElementiCompilativi)
            dlSalvataggio.dsSalvataggio.ElementiCompilativi.AcceptChanges()

            Close()
        Catch ex As Exception
            ' The old notes are restored only if they were captured before the failure.
            If Not rwModulo Is Nothing AndAlso noteUtentePrecedenti IsNot Nothing Then
                rwModulo("ecNoteUtente") = noteUtentePrecedenti
            End If
            If Not rwSalvataggio Is Nothing Then
                ' RejectChanges reverts the saved row to its original values; a row that was just
                ' added is removed from the table again.
                rwSalvataggio.RejectChanges()
            End If
            MessageBox.Show(ex.Message, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

End Class
