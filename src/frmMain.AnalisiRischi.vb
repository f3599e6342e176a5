' Shows and edits the risk analysis data of the element whose code is held in
' ClassMain.ElementoSelezionato.eleComma: a summary list view, a grid of evaluations, a grid of
' assisted-evaluation comments and a grid of images. Each grid section follows one pattern. A
' Carica method clears a shared dataset table and refills it through an adapter filtered on
' comCodice, a Mostra method binds that table to its grid, and toolbar or double-click handlers
' dispatch on the button Tag to new, edit, delete or view actions. The edit dialogs are created
' without arguments, so the handlers pass the chosen row id through ClassMain.AppStato (arvId or
' ariId) and read it back after the dialog closes. MostraRiepilogoAr searches the ArRiepilogo and
' ArValutazioneAssistita tables, so its assisted lines depend on CaricaCommentiAr having filled
' ArValutazioneAssistita for the same element.
Imports VFSalvataggio.ClassSalvataggioVF
Imports VFSalvataggio.XSalvataggio

Imports RegSw

Imports Infragistics.Shared
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTree

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Analisi del rischio - Riepilogo "

    'mostra il riepilogo per l'AR
    Private Sub MostraRiepilogoAr()
        ' ar is the user's own evaluation and arv the assisted one. Either may stay Nothing, and
        ' every line written below is chosen from whichever of the two exists.
        Dim ar As XSalvataggio.ArRiepilogoRow
        Dim arv As XSalvataggio.ArValutazioneAssistitaRow
        Dim stm As String
        Dim stmVA As String

        ' The flag starts at 0 and nothing in this method changes it, so every block guarded by
        ' intVerificaTipoVA = 0 runs.
        Dim intVerificaTipoVA As Integer

        ' Assisted state and result keep the value 0 when no assisted row exists. Each Select
        ' below sends 0 to its Case Else.
        Dim intStatoVA As Integer
        Dim intRisultatoVA As Integer

        'inizializzazioni
        intVerificaTipoVA = 0

        'svuota listview
        lsvRiepilogoAr.Clear()

        ' ListView.Clear removes columns as well as items, so the single column has to be added
        ' again on every rebuild. Its width leaves 22 pixels of the control unused: a list 300
        ' pixels wide gets a 278-pixel column.
        lsvRiepilogoAr.Columns.Add("", lsvRiepilogoAr.Width - 22, HorizontalAlignment.Left) 'aggiunta colonna

        '#1 Valutazione Utente

        'carica dati
        ar = ClassMain.dlSalvataggio.dsSalvataggio.ArRiepilogo.FindBycomCodice(ClassMain.ElementoSelezionato.eleComma)
        ' Both lookups use the same comCodice, so the summary describes one element only.
        ' FindBycomCodice gives Nothing when the table has no row for it, which is handled just
        ' below.
        arv = ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.FindBycomCodice(ClassMain.ElementoSelezionato.eleComma)

        ' With no assisted row the defaults give these lines: "Risultato:" with no text in section
        ' #1, "Stato: Non Eseguita" in section #2, and no result line in section #2.
        intStatoVA = 0
        intRisultatoVA = 0
        If Not arv Is Nothing Then   'se è presente la valutazione assistita..
            intStatoVA = arv.araStato
            intRisultatoVA = arv.araRisultato
        End If

        ' When ar exists, every section #1 line comes from it or from the assisted values. The
        ' Else branch writes a fixed "Da Valutare" state instead.
        If Not ar Is Nothing Then   'se è impostata la valutazione utente

            'Stato
            stm = "Stato: "
            ' For states 1 and 2 the image index equals the state code. Any other value, 0
            ' included, is shown as "Da Valutare" with image 0.
            Select Case ar.arrStato
                Case 1
                    stm += "Valutato"
                    Dim lsvItem1 As New System.Windows.Forms.ListViewItem(stm)
                    lsvItem1.ImageIndex = 1
                    lsvRiepilogoAr.Items.Add(lsvItem1)
                Case 2
                    stm += "Da Completare"
                    Dim lsvItem2 As New System.Windows.Forms.ListViewItem(stm)
                    lsvItem2.ImageIndex = 2
                    lsvRiepilogoAr.Items.Add(lsvItem2)
                Case Else
                    stm += "Da Valutare"
                    Dim lsvItem0 As New System.Windows.Forms.ListViewItem(stm)
                    lsvItem0.ImageIndex = 0
                    lsvRiepilogoAr.Items.Add(lsvItem0)
            End Select

            'Risultato
            If ar.arrForzatura = 1 Then
                ' arrForzatura = 1 shows the user's own arrRisultato. Any other value shows the
                ' assisted intRisultatoVA instead, so the same line can come from either
                ' evaluation.
                stm = "Risultato: "
                ' Result codes map to images as follows: 1 Non Applicabile gives 3, 2 Conforme and
                ' 4 Applicabile both give 4, and 3 Non Conforme gives 5. Any other code writes
                ' only "Risultato:" with image 6.
                Select Case ar.arrRisultato
                    Case 1
                        stm += "Non Applicabile"
                        Dim lsvItem1 As New System.Windows.Forms.ListViewItem(stm)
                        lsvItem1.ImageIndex = 3
                        lsvRiepilogoAr.Items.Add(lsvItem1)
                    Case 2
                        stm += "Conforme"
                        Dim lsvItem2 As New System.Windows.Forms.ListViewItem(stm)
                        lsvItem2.ImageIndex = 4
                        lsvRiepilogoAr.Items.Add(lsvItem2)
                    Case 3
                        stm += "Non Conforme"
                        Dim lsvItem3 As New System.Windows.Forms.ListViewItem(stm)
                        lsvItem3.ImageIndex = 5
                        lsvRiepilogoAr.Items.Add(lsvItem3)
                    Case 4
                        stm += "Applicabile"
                        Dim lsvItem4 As New System.Windows.Forms.ListViewItem(stm)
                        lsvItem4.ImageIndex = 4
                        lsvRiepilogoAr.Items.Add(lsvItem4)

                    Case Else
                        Dim lsvItemN As New System.Windows.Forms.ListViewItem("Risultato:")
                        lsvItemN.ImageIndex = 6
                        lsvRiepilogoAr.Items.Add(lsvItemN)
                End Select
            Else
                ' This is the same text and image mapping driven by the assisted result. With no
                ' assisted row the value is 0, so the line reads just "Risultato:".
                stm = "Risultato: "
                Select Case intRisultatoVA
                    Case 1
                        stm += "Non Applicabile"
                        Dim lsvItem1 As New System.Windows.Forms.ListViewItem(stm)
                        lsvItem1.ImageIndex = 3
                        lsvRiepilogoAr.Items.Add(lsvItem1)
                    Case 2
                        stm += "Conforme"
                        Dim lsvItem2 As New System.Windows.Forms.ListViewItem(stm)
                        lsvItem2.ImageIndex = 4
                        lsvRiepilogoAr.Items.Add(lsvItem2)
                    Case 3
                        stm += "Non Conforme"
                        Dim lsvItem3 As New System.Windows.Forms.ListViewItem(stm)
                        lsvItem3.ImageIndex = 5
                        lsvRiepilogoAr.Items.Add(lsvItem3)
                    Case 4
                        stm += "Applicabile"
                        Dim lsvItem4 As New System.Windows.Forms.ListViewItem(stm)
                        lsvItem4.ImageIndex = 4
                        lsvRiepilogoAr.Items.Add(lsvItem4)

                    Case Else
                        Dim lsvItemN As New System.Windows.Forms.ListViewItem("Risultato:")
                        lsvItemN.ImageIndex = 6
                        lsvRiepilogoAr.Items.Add(lsvItemN)
                End Select
            End If

            ' This uses the same arrForzatura = 1 test as the result above, so the type label
            ' always names the source of the result line: 1 gives Utente and any other value gives
            ' Assistita.
            If ar.arrForzatura = 1 Then     'verifica che NON sia valutazione assistita
                If intVerificaTipoVA = 0 Then
                    stmVA = "Tipo Valutazione: Utente"
                    Dim lsvItemVA1 As New System.Windows.Forms.ListViewItem(stmVA)
                    lsvItemVA1.ImageIndex = 6
                    lsvRiepilogoAr.Items.Add(lsvItemVA1)
                End If
            Else
                If intVerificaTipoVA = 0 Then
                    stmVA = "Tipo Valutazione: Assistita"
                    Dim lsvItemVA2 As New System.Windows.Forms.ListViewItem(stmVA)
                    lsvItemVA2.ImageIndex = 6
                    lsvRiepilogoAr.Items.Add(lsvItemVA2)
                End If
            End If

            ' Only the value 1 adds this note. Any other value adds no line.
            If ar.arrEsclusioneVA = 1 Then     'verifica che SIA presente il preferenziale di esclusione stampa del V.A.
                If intVerificaTipoVA = 0 Then
                    stmVA = "Commenti Valutazione Assistita esclusi dalla stampa"
                    Dim lsvItemVA1 As New System.Windows.Forms.ListViewItem(stmVA)
                    lsvItemVA1.ImageIndex = 6
                    lsvRiepilogoAr.Items.Add(lsvItemVA1)
                End If
            End If

        Else  'la valutazione utente NON è stata eseguita

            '=====================================================================================
            'Sono obbligato ad inserire la valutazione utente prima di fare la valutazione assistita e
            'il programma inserisce già la valutazione utente come primo stato, quindi questo codice
            'non avrà effetto
            '=====================================================================================

            '---------------------------------------------------------------------------------------------------------------
            'Stato
            stm = "Stato: "
            stm = stm & "Da Valutare"

            If intVerificaTipoVA = 0 Then
                Dim lsvItem As New System.Windows.Forms.ListViewItem(stm)
                lsvItem.ImageIndex = 0
                lsvRiepilogoAr.Items.Add(lsvItem)
            End If

            'Risultato
            If intVerificaTipoVA = 0 Then
                ' With no user row, the result can come only from the assisted evaluation. It uses
                ' the same code-to-image mapping as the branch above.
                stm = "Risultato: "
                Select Case intRisultatoVA
                    Case 1
                        stm += "Non Applicabile"
                        Dim lsvItemVA1 As New System.Windows.Forms.ListViewItem(stm)
                        lsvItemVA1.ImageIndex = 3
                        lsvRiepilogoAr.Items.Add(lsvItemVA1)
                    Case 2
                        stm += "Conforme"
                        Dim lsvItemVA2 As New System.Windows.Forms.ListViewItem(stm)
                        lsvItemVA2.ImageIndex = 4
                        lsvRiepilogoAr.Items.Add(lsvItemVA2)
                    Case 3
                        stm += "Non Conforme"
                        Dim lsvItemVA3 As New System.Windows.Forms.ListViewItem(stm)
                        lsvItemVA3.ImageIndex = 5
                        lsvRiepilogoAr.Items.Add(lsvItemVA3)
                    Case 4
                        stm += "Applicabile"
                        Dim lsvItemVA4 As New System.Windows.Forms.ListViewItem(stm)
                        lsvItemVA4.ImageIndex = 4
                        lsvRiepilogoAr.Items.Add(lsvItemVA4)
                    Case Else
                        Dim lsvItemVAN As New System.Windows.Forms.ListViewItem("Risultato:")
                        lsvItemVAN.ImageIndex = 6
                        lsvRiepilogoAr.Items.Add(lsvItemVAN)
                End Select
            End If
            '---------------------------------------------------------------------------------------------------------------

            'Tipo Valutazione
            If intVerificaTipoVA = 0 Then
                ' In this branch the type is reported as Assistita whatever the assisted values
                ' are.
                stmVA = "Tipo Valutazione: Assistita"
                Dim lsvItemVA2 As New System.Windows.Forms.ListViewItem(stmVA)
                lsvItemVA2.ImageIndex = 6
                lsvRiepilogoAr.Items.Add(lsvItemVA2)
            End If

        End If

        'spazio
        If intVerificaTipoVA = 0 Then
            ' This empty line, with image 6, separates the user-evaluation lines from the
            ' assisted-evaluation lines.
            Dim lsvItemN As New System.Windows.Forms.ListViewItem("")
            lsvItemN.ImageIndex = 6
            lsvRiepilogoAr.Items.Add(lsvItemN)
        End If

        '################################################################################################

        '#2 Valutazione Assistita

        If intVerificaTipoVA = 0 Then
            ' The header icon encodes intStatoVA: 0 gives 8, 1 gives 7 and 2 gives 9. For any
            ' other value none of the three tests matches, so the item keeps the ListViewItem
            ' default ImageIndex of -1 and shows no image.
            Dim lsvItemVA1 As New System.Windows.Forms.ListViewItem("Valutazione Assistita")

            If intStatoVA = 0 Then      'non eseguita
                lsvItemVA1.ImageIndex = 8
            End If
            If intStatoVA = 1 Then      'eseguita
                lsvItemVA1.ImageIndex = 7
            End If
            If intStatoVA = 2 Then      'da completare
                lsvItemVA1.ImageIndex = 9
            End If

            lsvRiepilogoAr.Items.Add(lsvItemVA1)
        End If

        'Stato
        If intVerificaTipoVA = 0 Then
            stmVA = "Stato: "
            ' All section #2 lines use image 6, so only the header above shows the state with an
            ' icon. States 1 and 2 have their own text, and every other value reads "Non
            ' Eseguita".
            Select Case intStatoVA
                Case 1
                    stmVA += "Eseguita"
                    Dim lsvItemVA1 As New System.Windows.Forms.ListViewItem(stmVA)
                    lsvItemVA1.ImageIndex = 6
                    lsvRiepilogoAr.Items.Add(lsvItemVA1)
                Case 2
                    stmVA += "Da Completare"
                    Dim lsvItemVA2 As New System.Windows.Forms.ListViewItem(stmVA)
                    lsvItemVA2.ImageIndex = 6
                    lsvRiepilogoAr.Items.Add(lsvItemVA2)
                Case Else
                    stmVA += "Non Eseguita"
                    Dim lsvItemVAN As New System.Windows.Forms.ListViewItem(stmVA)
                    lsvItemVAN.ImageIndex = 6
                    lsvRiepilogoAr.Items.Add(lsvItemVAN)
            End Select
        End If

        'Risultato
        If intVerificaTipoVA = 0 Then
            stmVA = "Risultato: "
            ' This uses the same code-to-text mapping as section #1. Here, though, an unknown
            ' result code, including 0 when arv is Nothing, adds no line at all.
            Select Case intRisultatoVA
                Case 1
                    stmVA += "Non Applicabile"
                    Dim lsvItemVA1 As New System.Windows.Forms.ListViewItem(stmVA)
                    lsvItemVA1.ImageIndex = 6
                    lsvRiepilogoAr.Items.Add(lsvItemVA1)
                Case 2
                    stmVA += "Conforme"
                    Dim lsvItemVA2 As New System.Windows.Forms.ListViewItem(stmVA)
                    lsvItemVA2.ImageIndex = 6
                    lsvRiepilogoAr.Items.Add(lsvItemVA2)
                Case 3
                    stmVA += "Non Conforme"
                    Dim lsvItemVA3 As New System.Windows.Forms.ListViewItem(stmVA)
                    lsvItemVA3.ImageIndex = 6
                    lsvRiepilogoAr.Items.Add(lsvItemVA3)
                Case 4
                    stmVA += "Applicabile"
                    Dim lsvItemVA4 As New System.Windows.Forms.ListViewItem(stmVA)
                    lsvItemVA4.ImageIndex = 6
                    lsvRiepilogoAr.Items.Add(lsvItemVA4)
                Case Else

            End Select
        End If

    End Sub

    Private Sub tbarAnalisiRischiRiepilogo_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarAnalisiRischiRiepilogo.ButtonClick
        ' Tag is an Object compared with string cases. A button whose Tag matches neither name
        ' does nothing.
        Dim strTag As Object = e.Button.Tag

        Select Case strTag
            Case "btnModificaArRiepilogo"
                ModificaArRiepilogo()
            Case "btnValutazioneAssistitaArRiepilogo"
                ValutazioneAssistitaAr()

            Case Else

        End Select
    End Sub

    'modifica 'Riepilogo' Analisi del rischio
    Private Sub ModificaArRiepilogo()
        Try

            ' The dialog receives nothing from here. The summary is rebuilt after it closes
            ' whatever its result. Any exception, from the dialog or from the rebuild, ends the
            ' method without a message.
            Dim frmEditArRiepilogoD As New FrmEditArRiepilogo
            frmEditArRiepilogoD.ShowDialog()
            frmEditArRiepilogoD.Dispose()

            'mostra Riepilogo
            MostraRiepilogoAr()

        Catch eccezione As System.Exception

        End Try

    End Sub

    'Valutazione Assistita
    Private Sub ValutazioneAssistitaAr()
        Try

            ' The assisted dialog opens only when regTipologia is "F" and the file type code is
            ' "M". Every other combination shows one of the two warnings and leaves the summary
            ' unchanged.
            If ClassMain.AppRegistrazione.regTipologia = "F" Then

                ' The type data is loaded again on each click, right before the code is read, so
                ' the check uses the file's current type.
                ClassMain.CaricaDatiTipologiaFile()
                Dim intRecuperaTipologiaFileCodice As String = ClassMain.RecuperaTipologiaFileCodice()

                'solo per file Miscellanei
                If intRecuperaTipologiaFileCodice = "M" Then

                    ' After the dialog closes, the summary is rebuilt so that it reads the
                    ' ArValutazioneAssistita row again.
                    Dim FrmValutazioneAssistitaD As New FrmValutazioneAssistita()
                    FrmValutazioneAssistitaD.ShowDialog()

                    'mostra Riepilogo
                    MostraRiepilogoAr()

                Else
                    MessageBox.Show("La Valutazione Assistita non è disponibile per questa tipologia di file", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                End If

            Else
                MessageBox.Show("La Valutazione Assistita è disponibile nella versione completa del prodotto", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If

        Catch eccezione As System.Exception
            ' Here failures are reported with the full exception text. In ModificaArRiepilogo they
            ' pass silently.
            MessageBox.Show(eccezione.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    'doppio click su riga del tree menu Analisi del rischio
    Private Sub lsvRiepilogoAr_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvRiepilogoAr.DoubleClick
        ModificaArRiepilogo()
    End Sub

#End Region

#Region " Analisi del rischio - Valutazione "

    'carica da Db le Valutazioni Analisi del rischio
    Private Sub CaricaValutazioneAr()
        ' The grid stays bound to this same table object, so clearing and refilling it updates a
        ' grid already bound by MostraValutazioneAr without rebinding.
        Try
            'elimina contenuto datagrid
            ClassMain.dlSalvataggio.dsSalvataggio.ArValutazione.Clear()

            'carica dati
            ClassMain.dlSalvataggio.daArValutazioneComCodice.SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ' The table was cleared just before, so after Fill it holds only rows for the selected
            ' comCodice. Any error is reported and can leave the table empty.
            ClassMain.dlSalvataggio.daArValutazioneComCodice.Fill(ClassMain.dlSalvataggio.dsSalvataggio.ArValutazione)

        Catch eccezione As System.Exception
            MessageBox.Show(eccezione.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    'mostra le Valutazioni Analisi del rischio in datagrid
    Private Sub MostraValutazioneAr()
        ' The grid is bound to the table itself, not a copy, so rows deleted from ArValutazione by
        ' EliminaArValutazione disappear from the grid at once.
        grdValutazioneAr.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.ArValutazione
    End Sub

    'gestione toolbar Analisi del rischio, valutazione
    Private Sub tbarAnalisiRischiValutazione_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarAnalisiRischiValutazione.ButtonClick
        ' The three Tags map one to one to new, edit and delete. These names must match the Tag
        ' values set on the toolbar buttons.
        Dim strTag As Object = e.Button.Tag

        Select Case strTag
            Case "btnNuovoArValutazione"
                NuovoArValutazione()
            Case "btnModificaArValutazione"
                ModificaArValutazione()
            Case "btnEliminaArValutazione"
                EliminaArValutazione()

            Case Else

        End Select
    End Sub

    'nuovo elemento 'Valutazione' Analisi del rischio
    Private Sub NuovoArValutazione()
        Try
            ' AppStato.arvId is the only channel to FrmEditArValutazione. It is set to -1 before
            ' the dialog opens, and the value found there afterwards is used as the row to select.
            ' If it is still -1 or 0, no row gets selected and the autosize applies to whatever
            ' row is active.
            ClassMain.AppStato.arvId = -1

            Dim frmEditArValutazioneD As New FrmEditArValutazione
            frmEditArValutazioneD.ShowDialog()
            frmEditArValutazioneD.Dispose()

            'seleziona ultima riga inserita
            SelezionaRigaValutazioneAr(ClassMain.AppStato.arvId)
            autoSizeRigaValutazioneAr()

        Catch eccezione As System.Exception

        End Try
    End Sub

    'modifica elemento 'Valutazione' Analisi del rischio
    Private Sub ModificaArValutazione()
        Try
            ' An empty grid or no active row ends the method before the dialog opens. Otherwise
            ' the active row's arvId is passed through AppStato.
            If grdValutazioneAr.Rows.Count < 1 Then Exit Sub

            If Not Me.grdValutazioneAr.ActiveRow Is Nothing Then
                ClassMain.AppStato.arvId = CInt(Me.grdValutazioneAr.ActiveRow.Cells("arvId").Value)
            Else
                Exit Sub
            End If

            Dim frmEditArValutazioneD As New FrmEditArValutazione
            frmEditArValutazioneD.ShowDialog()
            frmEditArValutazioneD.Dispose()

            ' Only the active row is re-fitted to its content after the dialog closes. Other rows
            ' keep their height.
            autoSizeRigaValutazioneAr()

        Catch eccezione As System.Exception

        End Try
    End Sub

    'elimina elemento 'Valutazione' Analisi del rischio
    Private Sub EliminaArValutazione()

        Try

            If grdValutazioneAr.Rows.Count < 1 Then Exit Sub

            If Not Me.grdValutazioneAr.ActiveRow Is Nothing Then
                ' The id is stored before the question is asked, so the later FindByarvId looks up
                ' the row that was active when Elimina was pressed.
                ClassMain.AppStato.arvId = CInt(Me.grdValutazioneAr.ActiveRow.Cells("arvId").Value)
            Else
                Exit Sub
            End If

            Dim btnMessageBoxButton As MessageBoxButtons = MessageBoxButtons.YesNo
            Dim dlgrMessageBoxResult As DialogResult
            ' Button2 (No) is the default, so pressing Enter keeps the row.
            dlgrMessageBoxResult = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, btnMessageBoxButton, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If dlgrMessageBoxResult = DialogResult.Yes Then

                'elimina elemento in datagrid
                ClassMain.dlSalvataggio.dsSalvataggio.ArValutazione.FindByarvId(ClassMain.AppStato.arvId).Delete()
                ' The order matters. Delete only marks the row, Update sends that deletion through
                ' daArValutazione, and only then does AcceptChanges drop the row from the table.
                ' Calling AcceptChanges first would clear the pending deletion before Update could
                ' see it. If FindByarvId returns Nothing, the Delete call throws and the catch
                ' shows the error.
                ClassMain.dlSalvataggio.daArValutazione.Update(ClassMain.dlSalvataggio.dsSalvataggio.ArValutazione)
                ClassMain.dlSalvataggio.dsSalvataggio.ArValutazione.AcceptChanges()

                ClassMain.AppStato.arvId = 0                        'lo azzera perchè lo stato di sel. è cambiato

            End If

        Catch eccezione As System.Exception

            MessageBox.Show(eccezione.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    'seleziona e mette il focus sulla riga 
    Private Sub SelezionaRigaValutazioneAr(ByVal arvId As Integer)

        Dim grRow As UltraGridRow
        Dim i As Integer

        Try

            'non eseguo più se non è stato selezionato un elemento
            If grdValutazioneAr.Rows.Count < 1 Then Exit Sub

            'esce non facendo nulla: index < 0 == nessuna riga selezionata
            If arvId < 0 Then
                'esce
            End If

            'esce non facendo nulla: index = 0 == sceglie la prima riga
            If arvId = 0 Then
                'eseguo comportamento di default
            End If

            'sceglie la riga a partire da index
            If arvId > 0 Then   'opera per seleziona valore di index

                ' Only a positive arvId changes the selection. The loop scans root-band rows and
                ' makes the one with a matching arvId active and selected. It does not stop at the
                ' first match, so if two rows shared an id, the last one would end up active.
                For i = 0 To Me.grdValutazioneAr.Rows.Count - 1
                    grRow = Me.grdValutazioneAr.Rows(i)

                    If grRow.Band.Index = 0 Then
                        If CInt(grRow.Cells("arvId").Value) = arvId Then  'prende la riga con l'id cercato. Lavora a livello 0.
                            Me.grdValutazioneAr.ActiveRow = grRow
                            grRow.Selected = True
                        End If
                    End If
                Next i

            End If


        Catch eccezione As System.Exception

        End Try


    End Sub

    'autosize della riga attiva
    Private Sub autoSizeRigaValutazioneAr()

        Try

            ' This throws when no row is active, and the empty catch turns that into a no-op, for
            ' example after a new entry whose id could not be found.
            Me.grdValutazioneAr.ActiveRow.PerformAutoSize()

        Catch eccezione As System.Exception

        End Try

    End Sub

    'selezionata 1 riga (Ar Valutazione)
    Private Sub grdValutazioneAr_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdValutazioneAr.AfterRowActivate

        ' Selection is kept in step with activation, so the highlighted row is the one that edit
        ' and delete read through ActiveRow.
        Me.grdValutazioneAr.ActiveRow.Selected = True

    End Sub

    'doppio click su riga datagrid (Ar Valutazione)
    Private Sub grdValutazioneAr_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdValutazioneAr.DoubleClickRow
        ModificaArValutazione()
    End Sub

#End Region

#Region " Analisi del rischio - Commenti "

    'carica da Db gli Commenti Analisi del rischio
    Private Sub CaricaCommentiAr()
        Try
            'elimina contenuto datagrid
            ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.Clear()

            'carica dati
            ClassMain.dlSalvataggio.daArValutazioneAssistitaComCodice.SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ' This fills the table that MostraRiepilogoAr searches with FindBycomCodice, so the
            ' summary's assisted lines only reflect the current element after this has run for it.
            ClassMain.dlSalvataggio.daArValutazioneAssistitaComCodice.Fill(ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita)

        Catch eccezione As System.Exception
            MessageBox.Show(eccezione.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    'mostra i Commenti Analisi del rischio in datagrid
    Private Sub MostraCommentiAr()
        ' The comments grid shows ArValutazioneAssistita, the table that also provides the
        ' assisted state and result in the summary.
        grdCommentiAr.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita
    End Sub

    'gestione toolbar Analisi del rischio, commenti
    Private Sub tbarAnalisiRischiCommenti_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarAnalisiRischiCommenti.ButtonClick
        ' Only one Tag is handled. Any other Tag does nothing.
        Dim strTag As Object = e.Button.Tag

        Select Case strTag
            Case "btnVisualizzaArCommenti"
                VisualizzaCommentiAr()

            Case Else

        End Select
    End Sub

    'apre la maschera per visualizzare il Commento
    Private Sub VisualizzaCommentiAr()

        Try

            'verifica presenza elementi
            If grdCommentiAr.Rows.Count < 1 Then Exit Sub
            ' Both the grid and the bound table must have rows. Unlike the evaluation and image
            ' dialogs, this dialog gets no row id from here.
            If ClassMain.dlSalvataggio.dsSalvataggio.ArValutazioneAssistita.Count < 1 Then Exit Sub

            'mostra maschera
            Dim FrmShowArCommentoD As New FrmShowArCommento
            FrmShowArCommentoD.ShowDialog()

        Catch eccezione As System.Exception

        End Try

    End Sub

    'doppio click su riga datagrid apre finestra per visualizzare il commento
    Private Sub grdCommentiAr_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdCommentiAr.DoubleClickRow
        VisualizzaCommentiAr()
    End Sub

#End Region

#Region " Analisi del rischio - Immagini "

    'carica da Db gli Immagini Analisi del rischio
    Private Sub CaricaImmaginiAr()
        Try
            'elimina contenuto datagrid
            ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini.Clear()

            'carica dati
            ClassMain.dlSalvataggio.daArImmaginiComCodice.SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ' The table is cleared first, so after Fill it holds only the image rows for the
            ' selected comCodice. An error is shown to the user and can leave the grid empty.
            ClassMain.dlSalvataggio.daArImmaginiComCodice.Fill(ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini)

        Catch eccezione As System.Exception
            MessageBox.Show(eccezione.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    'mostra le Immagini Analisi del rischio in datagrid
    Private Sub MostraImmaginiAr()
        grdImmaginiAr.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini
    End Sub

    'gestione toolbar Analisi del rischio, immagini
    Private Sub tbarAnalisiRischiImmagini_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarAnalisiRischiImmagini.ButtonClick
        ' The six Tags map one to one to the six image actions. These names must match the Tag
        ' values set on the toolbar buttons.
        Dim strTag As Object = e.Button.Tag

        Select Case strTag
            Case "btnNuovoArImmagini"
                NuovoArImmagini()
            Case "btnModificaArImmagini"
                ModificaArImmagini()
            Case "btnEliminaArImmagini"
                EliminaArImmagini()
            Case "btnAnteprimaArImmagini"
                AnteprimaArImmagini()
            Case "btnApriFileArImmagini"
                ApriFileArImmagini()
            Case "btnApriCartellaArImmagini"
                ApriCartellaArImmagini()

            Case Else

        End Select
    End Sub

    'nuovo elemento 'Immagini' Analisi del rischio
    Private Sub NuovoArImmagini()
        Try
            ' This uses the same shared-id pattern as NuovoArValutazione, through ariId. -1 is set
            ' before the dialog opens, and a positive value left there afterwards selects that
            ' row.
            ClassMain.AppStato.ariId = -1

            Dim frmEditArImmaginiD As New FrmEditArImmagini
            frmEditArImmaginiD.ShowDialog()
            frmEditArImmaginiD.Dispose()

            'seleziona ultima riga inserita
            SelezionaRigaImmaginiAr(ClassMain.AppStato.ariId)
            autoSizeRigaImmaginiAr()

        Catch eccezione As System.Exception

        End Try
    End Sub

    'modifica elemento 'Immagini' Analisi del rischio
    Private Sub ModificaArImmagini()
        Try
            ' An empty grid or no active row ends the method. Otherwise the active row's ariId is
            ' passed to FrmEditArImmagini through AppStato.
            If grdImmaginiAr.Rows.Count < 1 Then Exit Sub

            If Not Me.grdImmaginiAr.ActiveRow Is Nothing Then
                ClassMain.AppStato.ariId = CInt(Me.grdImmaginiAr.ActiveRow.Cells("ariId").Value)
            Else
                Exit Sub
            End If

            Dim frmEditArImmaginiD As New FrmEditArImmagini
            frmEditArImmaginiD.ShowDialog()

            autoSizeRigaImmaginiAr()

        Catch eccezione As System.Exception

        End Try
    End Sub

    'elimina elemento 'Immagini' Analisi del rischio
    Private Sub EliminaArImmagini()

        Try
            If grdImmaginiAr.Rows.Count < 1 Then Exit Sub

            If Not Me.grdImmaginiAr.ActiveRow Is Nothing Then
                ClassMain.AppStato.ariId = CInt(Me.grdImmaginiAr.ActiveRow.Cells("ariId").Value)
            Else
                Exit Sub
            End If

            Dim btnMessageBoxButton As MessageBoxButtons = MessageBoxButtons.YesNo
            Dim dlgrMessageBoxResult As DialogResult
            ' No is the default button, so pressing Enter cancels the deletion.
            dlgrMessageBoxResult = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, btnMessageBoxButton, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If dlgrMessageBoxResult = DialogResult.Yes Then

                'elimina elemento in datagrid
                ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini.FindByariId(ClassMain.AppStato.ariId).Delete()
                ' The same order is needed as for evaluations: delete, then Update through
                ' daArImmagini, then AcceptChanges. Only AcceptChanges removes the row from the
                ' grid.
                ClassMain.dlSalvataggio.daArImmagini.Update(ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini)
                ClassMain.dlSalvataggio.dsSalvataggio.ArImmagini.AcceptChanges()

                ClassMain.AppStato.ariId = 0                        'lo azzera perchè lo stato di sel. è cambiato

            End If

        Catch eccezione As System.Exception

            MessageBox.Show(eccezione.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    'Anteprima
    Private Sub AnteprimaArImmagini()

        Try

            If grdImmaginiAr.Rows.Count < 1 Then Exit Sub

            If Not Me.grdImmaginiAr.ActiveRow Is Nothing Then
                ' File name, stored path and the save module's directory are handed to the preview
                ' form through ClassMain.eleAnteprimaImmagine, which is filled before the dialog
                ' is created. With no active row nothing is written and no dialog opens.
                ClassMain.eleAnteprimaImmagine.aiFile = Me.grdImmaginiAr.ActiveRow.Cells("ariFile").Value.ToString
                ClassMain.eleAnteprimaImmagine.aiPercorso = Me.grdImmaginiAr.ActiveRow.Cells("ariPercorso").Value.ToString
                ClassMain.eleAnteprimaImmagine.aiPercorsoDs = ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio
            Else
                Exit Sub
            End If

            Dim frmAnteprimaImmaginiD As New FrmAnteprimaImmagini
            frmAnteprimaImmaginiD.ShowDialog()
            frmAnteprimaImmaginiD.Dispose()

        Catch eccezione As System.Exception

        End Try
    End Sub

    'apre il file
    Private Sub ApriFileArImmagini()

        Try
            If grdImmaginiAr.Rows.Count < 1 Then Exit Sub

            If Not Me.grdImmaginiAr.ActiveRow Is Nothing Then

                Dim strFileImmagine As String
                Dim strFilePercorsoImmagine As String
                Dim strPercorsoDs As String

                ' These are the same three values the preview uses. The cell values go through
                ' ToString, so a null cell gives an empty string rather than an error.
                strFileImmagine = Me.grdImmaginiAr.ActiveRow.Cells("ariFile").Value.ToString
                strFilePercorsoImmagine = Me.grdImmaginiAr.ActiveRow.Cells("ariPercorso").Value.ToString
                strPercorsoDs = ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio

                Dim strLink As String

                'carica file immagine dal Percorso Assoluto (o Relativo) specificato
                strLink = ClassMain.ComponiLinkReale(strFileImmagine, strFilePercorsoImmagine, strPercorsoDs)

                ' An empty link launches nothing and shows no message. Any exception while
                ' building or launching it is also dropped silently by the catch below.
                If Not strLink = "" Then

                    ' A setting of 1 passes an empty program so the file opens with the program
                    ' associated with its type. Any other value passes showFileImmaginiProgramma
                    ' as the program to use.
                    If ClassMain.AppPreferenze.showFileImmaginiTipo = 1 Then
                        'carica con Shell e protocollo associato a file
                        ClassMain.LanciaFile(strLink, "", "")
                    Else
                        'carica con file di preferenza
                        ClassMain.LanciaFile(strLink, "", ClassMain.AppPreferenze.showFileImmaginiProgramma)
                    End If

                End If
            Else
                Exit Sub
            End If

        Catch eccezione As System.Exception

        End Try
    End Sub

#End Region


End Class
