' Lets the user fill in, one at a time, the entries of a shared sequence of compilable elements,
' starting at the one for the currently selected paragraph and moving with Avanti and Indietro.
' The position index posizioneSeq points into the shared SequenzaElementiCompilativi list. Each
' redraw rebuilds the buttons, the summary list and the text boxes from the item at that index.
' Every move and every close first saves the current text into both the module and the save
' datasets and pushes the save table through its adapter. A failed save keeps the user on the
' current entry.
Option Explicit On 

Public Class FrmSequenzaElementiCompilativi
    Inherits System.Windows.Forms.Form

    Private posizioneSeq As Integer = -1 'posizione corrente del paragrafo che si sta compilando, si aggiorna alla pressione dei pulsanti Avanti e Indietro
    ''' <summary>
    ''' When True, the next Closing event is cancelled and the flag is reset, so it cancels only one
    ''' close.
    ''' </summary>
    Private flagannullachiusuraform As Boolean = False
    ''' <summary>
    ''' Starts True so that only the first focus of the tab control is redirected to the edit box.
    ''' </summary>
    Private flagprimofocus As Boolean = True
    ''' <summary>
    ''' Set by SalvaElementoCompilativo when the adapter update throws. Navigation and closing read
    ''' it right after calling the save.
    ''' </summary>
    Private flagerroresalvataggio As Boolean = False


#Region " Codice generato da Progettazione Windows Form "

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

#End Region

    Private Sub FrmSequenzaElementiCompilativi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'autosize form
        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200)
        ' Both sizes are worked out from preferences before the position is set, because the
        ' horizontal and vertical placement calls take the final width and height.
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)

        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)

        'imposta il font
        Dim fArea As Font = CreaFontdaPreferenze()
        Me.txtElementoCompilativo.Font = fArea
        Me.txtAiuto.Font = fArea
        Me.txtEsempio.Font = fArea

        ' The position must be found before anything is shown, since every display step indexes
        ' the sequence with posizioneSeq.
        ImpostaPosizioneSeq()
        VisualizzaPosizioneSequenza()

    End Sub

    Private Sub FrmSequenzaElementiCompilativi_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Nothing sets the flag, so every close, from Chiudi or the window's close box,
        ' goes on to save.
        If flagannullachiusuraform Then
            ' Cancelling here skips the save below entirely, not just the close.
            e.Cancel = True
            flagannullachiusuraform = False
            Exit Sub
        ElseIf True Then

            ' Every close that is not cancelled saves the current answer. Avanti and Indietro save
            ' on their own and do not close the dialog.
            SalvaElementoCompilativo()
            ' Answering No keeps the dialog open with the unsaved text still in the box. Yes
            ' closes it and drops the text.
            If flagerroresalvataggio AndAlso MessageBox.Show("Il salvataggio non è riuscito. Chiudere comunque?", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                e.Cancel = True
            End If

        End If

    End Sub

    Private Sub utcEditElementiCompilativi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditElementiCompilativi.GotFocus

        Try
            ' Later focus events leave the user's caret and selection as they are.
            If Me.flagprimofocus Then

                Me.flagprimofocus = False

                Me.txtElementoCompilativo.Focus()

                ' Clearing the selection puts the caret at the start without highlighting the
                ' loaded text, so typing does not overwrite it.
                Me.txtElementoCompilativo.SelectionStart = 0
                Me.txtElementoCompilativo.SelectionLength = 0

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click

        GestioneAvanti()

    End Sub

    Private Sub btnIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndietro.Click

        GestioneIndietro()

    End Sub


    Private Sub btnChiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChiudi.Click

        'non si deve controllare il salvataggio
        flagannullachiusuraform = False
        Me.Close()

    End Sub

#Region "Element"

    Private Sub ImpostaPosizioneSeq()

        ' If the lookup throws, the exception is swallowed and posizioneSeq keeps its previous
        ' value.
        Try
            ' The key joins the four levels with fixed tags. For example, paragraph 3, section 1,
            ' chapter 2 and requirement 5 give "PAR,3,SEC,1,CAC,2,REC,5".
            Dim key As String = "PAR," & ElementoSelezionato.eleParagrafo & ",SEC," & ElementoSelezionato.eleSezione & ",CAC," & ElementoSelezionato.eleCapitolo & ",REC," & ElementoSelezionato.eleRequisito
            Me.posizioneSeq = CInt(SequenzaElementiCompilativiHT(key))

        Catch ex As Exception

        End Try

    End Sub


    Private Sub VisualizzaPosizioneSequenza()

        ' The steps run in order inside one Try, so if one throws, the later ones are skipped
        ' silently.
        Try
            'imposta i pulsanti di avanti e indietro, quelli disabilitati sono grigi
            AbilitazioneDisabilitazionePulsanti()

            'riempie la list view che mostra il paragrafo corrente
            PopolaListViewParagrafoRiepilogo()

            'carica gli elementi compilativi
            CaricaElementoCompilativo()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub CaricaElementoCompilativo()

        ' The element code of the current sequence item is the key for both dataset lookups below.
        Dim rwStrSequenzaElementiCompilativi As StrSequenzaElementiCompilativi = CType(SequenzaElementiCompilativi(posizioneSeq), StrSequenzaElementiCompilativi)

        'carica la descrizione del paragrafo
        Dim row As XModulo.ElementiCompilativiRow
        row = dlModulo.dsModulo.ElementiCompilativi.FindByecCodice(rwStrSequenzaElementiCompilativi.eleElementoCompilativo)
        If Not row Is Nothing Then

            'aggiunta per gestire i massimi caratteri
            Me.txtElementoCompilativo.MaxLength = 32767
            If row.ecDimensione > 0 And row.ecDimensione < 32768 Then
                Me.txtElementoCompilativo.MaxLength = row.ecDimensione
            End If

            utcEditElementiCompilativi.Tabs(0).Text = "Modifica"
            utcEditElementiCompilativi.Tabs(0).Text = row.ecEtichetta
            lblElementoCompilativo.Text = row.ecEtichetta

            ' The help and example tabs are shown only when the module row has text for them.
            ' Otherwise they are hidden and their boxes are emptied.
            If row.ecAiuto <> "" Then
                txtAiuto.Text = row.ecAiuto.ToString
                utcEditElementiCompilativi.Tabs(1).Visible = True
            Else
                txtAiuto.Text = ""
                utcEditElementiCompilativi.Tabs(1).Visible = False
            End If

            If row.ecEsempio <> "" Then
                txtEsempio.Text = row.ecEsempio.ToString
                utcEditElementiCompilativi.Tabs(2).Visible = True
            Else
                txtEsempio.Text = ""
                utcEditElementiCompilativi.Tabs(2).Visible = False
            End If

        End If

        Dim rowDs As XSalvataggio.ElementiCompilativiRow
        rowDs = dlSalvataggio.dsSalvataggio.ElementiCompilativi.FindByecCodice(rwStrSequenzaElementiCompilativi.eleElementoCompilativo)
        ' The saved value, not the module data, fills the edit box. With no saved row the box
        ' starts empty.
        If Not rowDs Is Nothing Then
            Me.txtElementoCompilativo.Text = rowDs.ecValore.ToString
        Else
            Me.txtElementoCompilativo.Text = ""
        End If

    End Sub

    Private Sub SalvaElementoCompilativo()

        ' Reset first, so a success clears the error left by an earlier failed attempt.
        flagerroresalvataggio = False
        Try
            Dim rwStrSequenzaElementiCompilativi As StrSequenzaElementiCompilativi = CType(SequenzaElementiCompilativi(posizioneSeq), StrSequenzaElementiCompilativi)

            Dim row As XModulo.ElementiCompilativiRow
            row = dlModulo.dsModulo.ElementiCompilativi.FindByecCodice(rwStrSequenzaElementiCompilativi.eleElementoCompilativo)
            If Not row Is Nothing Then
                ' The typed text also goes into the module row's user notes. This changes only the
                ' in-memory module dataset and is not sent through an adapter here.
                row.ecNoteUtente = txtElementoCompilativo.Text.ToString
            End If

            Dim rowDs As XSalvataggio.ElementiCompilativiRow
            rowDs = dlSalvataggio.dsSalvataggio.ElementiCompilativi.FindByecCodice(rwStrSequenzaElementiCompilativi.eleElementoCompilativo)
            ' Updates the saved row if one exists. Otherwise it adds a new row with the element
            ' code, so each code gets at most one row from this form.
            If Not rowDs Is Nothing Then
                rowDs.ecValore = txtElementoCompilativo.Text.ToString

            Else
                Dim myrwnew As XSalvataggio.ElementiCompilativiRow
                myrwnew = dlSalvataggio.dsSalvataggio.ElementiCompilativi.NewElementiCompilativiRow
                myrwnew.ecCodice = rwStrSequenzaElementiCompilativi.eleElementoCompilativo
                myrwnew.ecValore = txtElementoCompilativo.Text.ToString
                dlSalvataggio.dsSalvataggio.ElementiCompilativi.AddElementiCompilativiRow(myrwnew)

            End If

            Try
                ' Only the save table is written back. On failure the changes stay pending in the
                ' dataset and are sent again by the next successful save.
                dlSalvataggio.daElementiCompilativi.Update(dlSalvataggio.dsSalvataggio.ElementiCompilativi)
            Catch exUpd As Exception
                flagerroresalvataggio = True
                MessageBox.Show("Il salvataggio non è riuscito: " & exUpd.Message, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' se arrivo qui senza errori posso accettare le modifiche al dataset voltatile
            dlSalvataggio.dsSalvataggio.ElementiCompilativi.AcceptChanges()

        Catch ex As Exception

        End Try


    End Sub

    Private Sub GestioneAvanti()

        Try
            SalvaElementoCompilativo()
            ' A failed save leaves the position and display unchanged, so the typed text is not
            ' lost by moving on.
            If flagerroresalvataggio Then Exit Sub
            ' The index is clamped to the last item. At the end, the entry is still saved and the
            ' view is redrawn in place.
            If Me.posizioneSeq < SequenzaElementiCompilativi.Count - 1 Then
                Me.posizioneSeq = Me.posizioneSeq + 1
            End If
            VisualizzaPosizioneSequenza()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub GestioneIndietro()

        Try
            SalvaElementoCompilativo()
            If flagerroresalvataggio Then Exit Sub
            ' The index is clamped at 0, mirroring the upper bound in GestioneAvanti.
            If Me.posizioneSeq >= 1 Then
                Me.posizioneSeq = Me.posizioneSeq - 1
            End If
            VisualizzaPosizioneSequenza()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub PopolaListViewParagrafoRiepilogo()

        'cancella il contenuto
        lsvParagrafoRiepilogo.Clear()

        ' ListView.Clear also removes the columns, so the single column has to be added again on
        ' every redraw.
        lsvParagrafoRiepilogo.Columns.Add("", lsvParagrafoRiepilogo.Width - 22, HorizontalAlignment.Left)

        Dim rwStrSequenzaElementiCompilativi As StrSequenzaElementiCompilativi = CType(SequenzaElementiCompilativi(posizioneSeq), StrSequenzaElementiCompilativi)

        ''TIPO di PARAGRAFO

        'Assegna a ogni livello l'icona corretta
        ''-SEZIONE
        If rwStrSequenzaElementiCompilativi.eleSezioneDes <> "" Then
            Dim lsvi As ListViewItem = New ListViewItem(rwStrSequenzaElementiCompilativi.eleSezioneDes)
            lsvi.ImageIndex = 0
            lsvParagrafoRiepilogo.Items.Add(lsvi) 'aggiunta di livello 1
        End If
        ''-CAP
        If rwStrSequenzaElementiCompilativi.eleCapitoloDes <> "" Then
            Dim lsvi As ListViewItem = New ListViewItem(rwStrSequenzaElementiCompilativi.eleCapitoloDes)
            lsvi.ImageIndex = 1
            lsvParagrafoRiepilogo.Items.Add(lsvi) 'aggiunta di livello 1
        End If
        ''-REQ
        If rwStrSequenzaElementiCompilativi.eleRequisitoDes <> "" Then
            Dim lsvi As ListViewItem = New ListViewItem(rwStrSequenzaElementiCompilativi.eleRequisitoDes)
            lsvi.ImageIndex = 2
            lsvParagrafoRiepilogo.Items.Add(lsvi) 'aggiunta di livello 1
        End If
        ''-PAR
        If rwStrSequenzaElementiCompilativi.eleParagrafoDes <> "" Then
            Dim lsvi As ListViewItem = New ListViewItem(rwStrSequenzaElementiCompilativi.eleParagrafoDes)
            lsvi.ImageIndex = 4
            lsvParagrafoRiepilogo.Items.Add(lsvi) 'aggiunta di livello 1
        End If

    End Sub

#End Region

#Region "Disabilita Abilita Pulsanti"

    Private Sub AbilitazioneDisabilitazionePulsanti()

        Try
            'PULSANTE INDIETRO
            If posizioneSeq < 1 Then
                btnIndietro.Enabled = False
            Else

                Dim rwStrSequenzaElementiCompilativi As StrSequenzaElementiCompilativi = CType(SequenzaElementiCompilativi(posizioneSeq), StrSequenzaElementiCompilativi)
                Dim rwStrSequenzaElementiCompilativiPrec As StrSequenzaElementiCompilativi = CType(SequenzaElementiCompilativi(posizioneSeq - 1), StrSequenzaElementiCompilativi)

                If (rwStrSequenzaElementiCompilativi.eleSezione = rwStrSequenzaElementiCompilativiPrec.eleSezione) Then
                    btnIndietro.Enabled = True
                Else
                    btnIndietro.Enabled = False
                End If

            End If

            'PULSANTE AVANTI
            If posizioneSeq >= SequenzaElementiCompilativi.Count - 1 Then
                btnAvanti.Enabled = False
            Else

                Dim rwStrSequenzaElementiCompilativi As StrSequenzaElementiCompilativi = CType(SequenzaElementiCompilativi(posizioneSeq), StrSequenzaElementiCompilativi)
                Dim rwStrSequenzaElementiCompilativiSeguente As StrSequenzaElementiCompilativi = CType(SequenzaElementiCompilativi(posizioneSeq + 1), StrSequenzaElementiCompilativi)

                If (rwStrSequenzaElementiCompilativi.eleSezione = rwStrSequenzaElementiCompilativiSeguente.eleSezione) Then
                    btnAvanti.Enabled = True
                Else
                    btnAvanti.Enabled = False
                End If

            End If

        Catch ex As Exception

        End Try

    End Sub


#End Region

End Class
