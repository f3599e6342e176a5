' Handles the main form's toolbar and ribbon clicks, editing and reordering of the
' compiled-element grid, the evaluation index, and a few desktop-composition helpers. ToolClick
' routes each tool key to a display or action method, blocking some features in the demo build.
' Values are passed to dialogs through ClassMain.AppStato: a code is written before a dialog is
' shown, and the dialog's selection is read after it closes. ElaboraIndiceValutazione refreshes
' the status fields of the shared ClassMain.IndiceElementi list from the saved summary tables, and
' MostraIndicediValutazione calls it before showing the index. AggiungiIndiceElementi and
' AggiungiSequenzaElementiCompilativi add entries to the shared ClassMain lists and their key
' maps.
#Region "Imports"

Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinDataSource
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinMaskedEdit
Imports System.Xml.XPath
Imports System.Net.Mail
Imports CynoRo.DsReportVR1
Imports CynoRo.ClassMain
Imports Infragistics.Win.UltraWinStatusBar
Imports System.Threading.Thread

#End Region

#Region "frmMain"

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for every tool in UltraToolbarsManagerMain. Menu ("mnu") and quick-access button
    ''' ("btn") keys often lead to the same method, such as mnuNuovo and btnNuovo. Each key is
    ''' tested with its own If rather than ElseIf, so every test runs on each click.
    ''' </summary>
    Private Sub UltraToolbarsManagerMain_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) _
                        Handles UltraToolbarsManagerMain.ToolClick       ' imposto chiusura eventuale tooltip sempre al click della toolbar

        ' Runs before any key test, so an open tooltip form is closed even when the key matches
        ' nothing.
        ClassMain.ChiudiFormTooltipSeVisualizzata()

        If e.Tool.Key = "mnuNuovo" Then
            NuovoFileSalvataggio()
        End If

        If e.Tool.Key = "mnuApri" Then
            ApriFileSalvataggio()
        End If

        If e.Tool.Key = "mnuChiudi" Then
            ResetStatoInterfacciaNessunFileAperto()
        End If

        If e.Tool.Key = "mnuDocumentiRecenti" Then
            ' When the demo check returns True it leaves the whole handler, so nothing after this
            ' point runs for the click. The same pattern guards printing, distribution, conversion
            ' and import.
            If ClassMain.IsVersioneDemoConMessaggio() Then
                Exit Sub
            End If

            MostraDocumentiRecenti()
        End If

        If e.Tool.Key = "mnuPreferenze" Then
            MostraPreferenze()
        End If

        If e.Tool.Key = "mnuStampa" Then

            If ClassMain.IsVersioneDemoConMessaggio() Then
                Exit Sub
            End If

            If ClassMain.AppPersonalizzazioni.PerSta <> "" Then
                System.Windows.Forms.MessageBox.Show("prova")
            End If

            MostraStampa()
        End If

        If e.Tool.Key = "mnuDistribuzioneDocumento" Then

            If ClassMain.IsVersioneDemoConMessaggio() Then
                Exit Sub
            End If

            MostraDistibuzioneDocumento()
        End If

        If e.Tool.Key = "mnuConvertiDocumento" Then

            If ClassMain.IsVersioneDemoConMessaggio() Then
                Exit Sub
            End If

            MostraConvertiDocumento()
        End If

        If e.Tool.Key = "mnuImportaVersionePrecedente" Then

            If ClassMain.IsVersioneDemoConMessaggio() Then
                Exit Sub
            End If

            MostraImportaVersionePrecedente()
        End If

        If e.Tool.Key = "mnuIndicediValutazione" Then
            MostraIndicediValutazione()
        End If

        If e.Tool.Key = "mnuCopertina" Then
            MostraCopertina()
        End If

        If e.Tool.Key = "mnuIntestazione" Then
            MostraIntestazione()
        End If

        If e.Tool.Key = "mnuTabellaRevisioni" Then
            MostraTabellaRevisioni()

        End If

        If e.Tool.Key = "mnuQuadroNormativo" Then
            MostraQuadroNormativo()
        End If

        If e.Tool.Key = "mnuEsci" Then
            Application.Exit()
        End If

        ' ---- inizio tab strumenti ----

        If e.Tool.Key = "mnuDocumentiAllegati" Then
            MostraDocumentiAllegati()

        End If

        If e.Tool.Key = "mnuToDoList" Then
            MostraToDoList()
        End If

        If e.Tool.Key = "mnuNoteDocumento" Then
            MostraNoteDocumento()

        End If

        If e.Tool.Key = "mnuInformazioniDocumento" Then
            MostraInformazioniDocumento()
        End If

        If e.Tool.Key = "mnuProprietaDocumento" Then
            MostraProprietaDocumento()
        End If

        If e.Tool.Key = "mnuCollegamentiFiles" Then
            MostraCollegamentiFiles()
        End If

        If e.Tool.Key = "mnuGestioneZone" Then
            MostraGestioneZone()
        End If

        If e.Tool.Key = "mnuModelli" Then
            MostraModelli()
        End If

        If e.Tool.Key = "mnuMisRischi" Then
            MostraMisRischio()
        End If

        If e.Tool.Key = "mnuFasiVita" Then
            MostraFasiVita()
        End If

        If e.Tool.Key = "mnuOperazioni" Then
            MostraOperazioni()
        End If

        ' ---- inizio tab pittogrammi ----

        If e.Tool.Key = "mnuPittogrammi" Then
            MostraPittogrammi()

        End If

        ' ---- inizio tab informazioni ----

        If e.Tool.Key = "mnuAiuto" Then
            MostraAiuto()
        End If

        If e.Tool.Key = "mnuRegistrazione" Then
            MostraRegistrazione()
        End If

        If e.Tool.Key = "mnuSitoWebCalsafen" Then
            MostraSitoWebCalsafen()
        End If

        If e.Tool.Key = "mnuControllaAggiornamenti" Then
            ControllaAggiornamenti()
        End If

        If e.Tool.Key = "mnuInformazioniDsBranotixFast" Then
            MostraInformazioniDsBranotixFast()
        End If

        ' ----------------

        If e.Tool.Key = "btnNuovo" Then
            NuovoFileSalvataggio()
        End If

        If e.Tool.Key = "btnApri" Then
            ApriFileSalvataggio()
        End If

        If e.Tool.Key = "btnIndietro" Then
            MovimentoIndietro()
        End If

        If e.Tool.Key = "btnAvanti" Then
            MovimentoAvanti()
        End If

        If e.Tool.Key = "btnIndiceValutazione" Then
            MostraIndicediValutazione()
        End If

        If e.Tool.Key = "btnCopertina" Then
            MostraCopertina()
        End If

        If e.Tool.Key = "btnIntestazione" Then
            MostraIntestazione()
        End If

        If e.Tool.Key = "btnTabellaRevisioni" Then
            MostraTabellaRevisioni()
        End If

        If e.Tool.Key = "btnQuadroNormativo" Then
            MostraQuadroNormativo()
        End If

        If e.Tool.Key = "btnProgrammaEsterno" Then
            EsecuzioneProgrammaEsterno()
        End If

        If e.Tool.Key = "btnCollegamentiFiles" Then
            MostraCollegamentiFiles()
        End If

        If e.Tool.Key = "btnStampa" Then

            If ClassMain.IsVersioneDemoConMessaggio() Then
                Exit Sub
            End If

            MostraStampa()
        End If

        ' Document buttons carry their number in the key itself: for "btndoc07", Substring(6, 2)
        ' gives "07" and Integer.Parse gives 7. A key shorter than eight characters makes
        ' Substring throw.
        If e.Tool.Key.StartsWith("btndoc") Then
            ClassMain.Visualizzadocumentazione(Integer.Parse(e.Tool.Key.Substring(6, 2)))
        End If

    End Sub

    ''' <summary>
    ''' Opens the edit dialog for the grid's active compiled element. The dialog gets the element's
    ''' code only through ClassMain.AppStato.ecCodice, so that field must be set before ShowDialog.
    ''' </summary>
    Private Sub ModificaElementoCompilativo()
        Try

            ' An empty grid, or one with no active row, returns without opening anything.
            If grdElementiCompilativi.Rows.Count < 1 Then
                Exit Sub
            End If

            If Not grdElementiCompilativi.ActiveRow Is Nothing Then
                ClassMain.AppStato.ecCodice = grdElementiCompilativi.ActiveRow.Cells("ecCodice").Value
            Else
                Exit Sub
            End If

            Dim frmTmp As New FrmEditElementiCompilativi

            frmTmp.ShowDialog()
            frmTmp.Dispose()

            ' Only the active row is resized, because editing changes one element whose text may
            ' now need a different height. Any exception in this method is swallowed, so the grid
            ' is left as it was.
            autoSizeRigaElementiCompilativi()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the dialog that reorders the compiled elements. No code is passed to it, and it needs
    ''' only a non-empty grid.
    ''' </summary>
    Private Sub SequenzaElementoCompilativo()
        Try


            If grdElementiCompilativi.Rows.Count < 1 Then
                Exit Sub
            End If

            Dim frmTmp As New FrmSequenzaElementiCompilativi

            frmTmp.ShowDialog()

            ' Reordering can move every element, so all rows are resized, not just the active one.
            autoSizeRigheElementiCompilativi()

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' ToolBar buttons on the paragraph strip are told apart by their Tag, not by their text. A Tag
    ''' matching neither case does nothing.
    ''' </summary>
    Private Sub tbParagrafo_ButtonClick( _
    ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) _
    Handles tbParagrafo.ButtonClick

        Select Case e.Button.Tag
            Case "btnModificaElementoCompilativo"
                ModificaElementoCompilativo()

            Case "btnSequenzaElementoCompilativo"
                SequenzaElementoCompilativo()
        End Select

    End Sub

    Private Sub grdElementiCompilativi_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdElementiCompilativi.AfterRowActivate

        ' Keeps the selection in step with activation, so the highlighted row is always the one
        ' ModificaElementoCompilativo will edit.
        grdElementiCompilativi.ActiveRow.Selected = True


    End Sub


    Private Sub grdElementiCompilativi_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdElementiCompilativi.DoubleClickRow
        ModificaElementoCompilativo()
    End Sub

    ''' <summary>
    ''' Errors are ignored, for example a call made when no row is active.
    ''' </summary>
    Private Sub autoSizeRigaElementiCompilativi()

        Try
            grdElementiCompilativi.ActiveRow.PerformAutoSize()

        Catch ex As Exception

        End Try


    End Sub

    Private Sub autoSizeRigheElementiCompilativi()

        Try
            ' Resizes each top-level row in turn. The whole pass stops silently at the first
            ' exception.
            For i As Integer = 0 To grdElementiCompilativi.Rows.Count - 1
                grdElementiCompilativi.Rows(i).PerformAutoSize()
            Next
        Catch ex As Exception

        End Try

    End Sub

#Region "Indici"

    ''' <summary>
    ''' Refreshes the index statuses from the saved tables before the dialog opens, so it shows the
    ''' current evaluation.
    ''' </summary>
    Private Sub MostraIndicediValutazione()

        ElaboraIndiceValutazione()

        ' Cleared first so that a value left over from an earlier visit is not taken as a new
        ' choice. The dialog writes the chosen element code here, and if it stays empty after
        ' closing, no navigation happens.
        ClassMain.AppStato.elementoSelezionatoIndicediValutazione = ""

        Dim oElementoIndiceValutaizone As New FrmIndiceValutazione
        oElementoIndiceValutaizone.ShowDialog()
        oElementoIndiceValutaizone.Dispose()

        If ClassMain.AppStato.elementoSelezionatoIndicediValutazione <> "" Then
            EffettuaMovimento(ClassMain.AppStato.elementoSelezionatoIndicediValutazione)
        End If

    End Sub

    ''' <summary>
    ''' Adds one element to the shared index and records its key in IndiceElementiHT. The map stores
    ''' the caller's indiceElemento, not the position in the list. If the map's Add throws for a
    ''' repeated codificaElemento, the element is never appended to IndiceElementi.
    ''' </summary>
    Private Sub AggiungiIndiceElementi(ByVal tipoElemento As String, ByVal codificaElemento As String, ByVal descrizioneElemento As String, ByVal indiceElemento As Integer, ByVal codificaElementoPadre As String, ByVal stampabile As Boolean, ByVal tipoComma As String, ByVal codiceComma As String, ByVal stampaTipo As String, ByVal stampaNumero As String, ByVal stampaTitolo As String, ByVal stampaDescrizione As String)

        ClassMain.IndiceElementiHT.Add(codificaElemento, indiceElemento)

        Dim drIndice As ClassMain.StrIndiceElementi

        drIndice.tipoElemento = tipoElemento
        drIndice.codificaElemento = codificaElemento
        drIndice.descrizioneElemento = descrizioneElemento
        drIndice.indiceElemento = indiceElemento
        drIndice.codificaElementoPadre = codificaElementoPadre
        drIndice.stampabile = stampabile
        drIndice.tipoComma = tipoComma
        drIndice.codiceComma = codiceComma
        ' Every status and result field starts at -1. ElaboraIndiceValutazione later overwrites
        ' them for the "COM"/"V" and "REV" elements only.
        drIndice.arrStato = -1
        drIndice.arrRisultato = -1
        drIndice.arrForzatura = -1
        drIndice.arrEsclusioneVA = -1
        drIndice.araStato = -1
        drIndice.araRisultato = -1
        drIndice.ftrStato = -1
        drIndice.ftrRisultato = -1
        drIndice.reqArStato = -1
        drIndice.reqArRisultato = -1
        drIndice.reqFtStato = -1
        drIndice.reqFtRisultato = -1
        drIndice.stampaTipo = stampaTipo
        drIndice.stampaNumero = stampaNumero
        drIndice.stampaTitolo = stampaTitolo
        drIndice.stampaDescrizione = stampaDescrizione

        ' StrIndiceElementi is a value type, since its fields are set without New. The list
        ' therefore receives a copy of the filled structure.
        ClassMain.IndiceElementi.Add(drIndice)

    End Sub

    ''' <summary>
    ''' Works in two passes over ClassMain.IndiceElementi. The first fills the comment ("COM" with
    ''' tipoComma "V") entries from the three saved tables. The second rolls those values up into
    ''' each "REV" entry. The second pass reads the values the first pass wrote back, so the passes
    ''' cannot be merged or reordered.
    ''' </summary>
    Private Sub ElaboraIndiceValutazione()

        Dim oDocumento As New XSalvataggio

        ' ************** cancello la tabella con i commenti valutati da arecibo *********************

        oDocumento.ArRiepilogo.Clear()
        ' Each table is cleared before it is filled, so rows from an earlier fill are not merged
        ' with the new data.
        oDocumento.ArValutazioneAssistita.Clear()
        oDocumento.FtRiepilogo.Clear()

        ' ************** carico la tabella con i commenti valutati da arecibo *********************

        ClassMain.dlSalvataggio.daArRiepilogo.Fill(oDocumento.ArRiepilogo)
        ClassMain.dlSalvataggio.daArValutazioneAssistita.Fill(oDocumento.ArValutazioneAssistita)
        ClassMain.dlSalvataggio.daFtRiepilogo.Fill(oDocumento.FtRiepilogo)

        ' ************** cerco i requisiti e le anomalie fine tuning e li metto nell'indice *********
        ' ***** metto stato requisiti come precedenza non valutata > valutazione solo fine tuning > valutata da arecibo ***

        For i As Integer = 0 To ClassMain.IndiceElementi.Count - 1

            ' This is a copy of the structure, so changes take effect only when it is written back
            ' at the end of the loop.
            Dim drIndice As ClassMain.StrIndiceElementi = CType(ClassMain.IndiceElementi(i), ClassMain.StrIndiceElementi)

            Dim arrRiepilogo As XSalvataggio.ArRiepilogoRow
            Dim ftrRiepilogo As XSalvataggio.FtRiepilogoRow
            Dim arrValutazioneAssistita As XSalvataggio.ArValutazioneAssistitaRow

            If drIndice.tipoElemento = "COM" And drIndice.tipoComma = "V" Then

                drIndice.arrStato = -1
                drIndice.arrRisultato = -1
                drIndice.arrForzatura = -1
                drIndice.arrEsclusioneVA = -1
                drIndice.araStato = -1
                drIndice.araRisultato = -1
                drIndice.ftrStato = -1
                drIndice.ftrRisultato = -1
                drIndice.reqArStato = -1
                drIndice.reqArRisultato = -1
                drIndice.reqFtStato = -1
                drIndice.reqFtRisultato = -1

                ' ******** gestione ftrRiepilogo ********

                ftrRiepilogo = oDocumento.FtRiepilogo.FindBycomCodice(drIndice.codiceComma)

                ' A comment with no fine-tuning row gets 0 rather than keeping -1, so every
                ' matched comment is counted in the roll-up below.
                If Not ftrRiepilogo Is Nothing Then
                    drIndice.ftrStato = ftrRiepilogo.ftrStato
                    drIndice.ftrRisultato = ftrRiepilogo.ftrRisultato
                Else
                    drIndice.ftrStato = 0
                    drIndice.ftrRisultato = 0
                End If

                ' ******** gestione arrRiepilogo ********

                arrRiepilogo = oDocumento.ArRiepilogo.FindBycomCodice(drIndice.codiceComma)

                If Not arrRiepilogo Is Nothing Then
                    drIndice.arrStato = arrRiepilogo.arrStato
                    drIndice.arrRisultato = arrRiepilogo.arrRisultato
                    drIndice.arrForzatura = arrRiepilogo.arrForzatura
                    drIndice.arrEsclusioneVA = arrRiepilogo.arrEsclusioneVA
                Else
                    drIndice.arrStato = 0
                    drIndice.arrRisultato = 0
                    drIndice.arrForzatura = 0
                    drIndice.arrEsclusioneVA = 0
                End If

                ' ******** gestione araRiepilogo ******** ********************

                arrValutazioneAssistita = oDocumento.ArValutazioneAssistita.FindBycomCodice(drIndice.codiceComma)

                ' The assisted-evaluation row must be read before the override that follows, which
                ' depends on araRisultato.
                If Not arrValutazioneAssistita Is Nothing Then
                    drIndice.araStato = arrValutazioneAssistita.araStato
                    drIndice.araRisultato = arrValutazioneAssistita.araRisultato
                Else
                    drIndice.araStato = 0
                    drIndice.araRisultato = 0
                End If

                ' ******** impostazione paragrafo semplificato e mirato ********

                If drIndice.arrForzatura = 0 Then
                    ' If the result is not forced (arrForzatura = 0, which also covers comments
                    ' with no ArRiepilogo row), the assisted result replaces arrRisultato. With
                    ' arrForzatura 0, arrRisultato 2 and araRisultato 1, for example, the stored
                    ' result becomes 1.
                    drIndice.arrRisultato = drIndice.araRisultato
                End If

            End If

            ' Writes the changed copy back into the list. Without this line every change above
            ' would be lost.
            ClassMain.IndiceElementi(i) = drIndice

        Next

        ' ************** cerco gli stati dei requisiti e li metto nell'indice *********
        ' ***** metto stato requisiti come precedenza non valutata > valutazione solo fine tuning > valutata da arecibo ***

        ' ***** trovo i requisiti

        For i As Integer = 0 To ClassMain.IndiceElementi.Count - 1

            Dim drIndice As ClassMain.StrIndiceElementi = CType(ClassMain.IndiceElementi(i), ClassMain.StrIndiceElementi)

            ' A "REV" entry collects its children: "COM"/"V" entries whose codificaElementoPadre
            ' equals its codificaElemento. Their fine-tuning values go into ft and their
            ' ArRiepilogo values into ar.
            If drIndice.tipoElemento = "REV" Then

                drIndice.arrStato = -1
                drIndice.arrRisultato = -1
                drIndice.arrForzatura = -1
                drIndice.arrEsclusioneVA = -1
                drIndice.araStato = -1
                drIndice.araRisultato = -1
                drIndice.ftrStato = -1
                drIndice.ftrRisultato = -1
                drIndice.reqArStato = -1
                drIndice.reqArRisultato = -1
                drIndice.reqFtStato = -1
                drIndice.reqFtRisultato = -1

                Dim ft As New ArrayList
                Dim ar As New ArrayList


                ' *** trovo i commenti di fine tuning relativi paragrafo

                For j As Integer = 0 To ClassMain.IndiceElementi.Count - 1

                    Dim drIndiceTMP As ClassMain.StrIndiceElementi = CType(ClassMain.IndiceElementi(j), ClassMain.StrIndiceElementi)

                    If drIndiceTMP.tipoElemento = "COM" And drIndiceTMP.tipoComma = "V" And drIndiceTMP.codificaElementoPadre = drIndice.codificaElemento Then

                        Dim statoRisultatoFT As ClassMain.StrStatoRisultato
                        Dim statoRisultatoAR As ClassMain.StrStatoRisultato


                        statoRisultatoFT.Stato = drIndiceTMP.ftrStato
                        statoRisultatoFT.Risultato = drIndiceTMP.ftrRisultato
                        ft.Add(statoRisultatoFT)

                        statoRisultatoAR.Stato = drIndiceTMP.arrStato
                        statoRisultatoAR.Risultato = drIndiceTMP.arrRisultato
                        ar.Add(statoRisultatoAR)

                    End If

                Next

                ' *** determino lo stato del comma

                Dim statoApplicabile As Integer = 0
                Dim statoNonValutata As Integer = 0
                Dim statoValutataNonValida As Integer = 0
                Dim statoValutataValida As Integer = 0
                ' Result is the highest child Risultato, starting from -2. With no children it
                ' stays -2, and the state tests below then give -1.
                Dim stato As Integer = -2

                statoApplicabile = 0
                statoNonValutata = 0
                statoValutataNonValida = 0
                statoValutataValida = 0
                stato = -2

                For j As Integer = 0 To ft.Count - 1

                    Dim statoRisultato As ClassMain.StrStatoRisultato = CType(ft(j), ClassMain.StrStatoRisultato)

                    ' Children are counted by Stato: -1 applicable, 0 not evaluated, 1 evaluated
                    ' not valid, 2 evaluated valid. Other values are left out of every count but
                    ' still take part in the maximum result.
                    Select Case statoRisultato.Stato
                        Case -1
                            statoApplicabile = statoApplicabile + 1
                        Case 0
                            statoNonValutata = statoNonValutata + 1
                        Case 1
                            statoValutataNonValida = statoValutataNonValida + 1
                        Case 2
                            statoValutataValida = statoValutataValida + 1
                    End Select

                    If statoRisultato.Risultato > stato Then
                        stato = statoRisultato.Risultato
                    End If

                Next

                ' The rules are checked in order. No 0/1/2 children gives -1. Only "not valid"
                ' children give 1. A mix of not-evaluated and not-valid gives 2, and any valid
                ' child gives 2. Only not-evaluated children give 0. For example, child states
                ' {1,1} give 1, {0,1} give 2 and {0,0} give 0.
                If statoNonValutata = 0 And statoValutataNonValida = 0 And statoValutataValida = 0 Then
                    drIndice.reqFtStato = -1
                ElseIf statoNonValutata = 0 And Not statoValutataNonValida = 0 And statoValutataValida = 0 Then
                    drIndice.reqFtStato = 1
                ElseIf statoValutataValida = 0 And Not statoNonValutata = 0 And Not statoValutataNonValida = 0 Then
                    drIndice.reqFtStato = 2
                ElseIf statoValutataValida <> 0 Then
                    drIndice.reqFtStato = 2
                Else
                    drIndice.reqFtStato = 0
                End If

                drIndice.reqFtRisultato = stato

                ' *** determino lo stato del comma

                statoApplicabile = 0
                statoNonValutata = 0
                statoValutataNonValida = 0
                statoValutataValida = 0
                stato = -2

                ' This repeats the fine-tuning roll-up on the ar list. The counters were reset
                ' just above, so the two results stay independent.
                For j As Integer = 0 To ar.Count - 1

                    Dim statoRisultato As ClassMain.StrStatoRisultato = CType(ar(j), ClassMain.StrStatoRisultato)

                    Select Case statoRisultato.Stato
                        Case -1
                            statoApplicabile = statoApplicabile + 1
                        Case 0
                            statoNonValutata = statoNonValutata + 1
                        Case 1
                            statoValutataNonValida = statoValutataNonValida + 1
                        Case 2
                            statoValutataValida = statoValutataValida + 1
                    End Select

                    If statoRisultato.Risultato > stato Then
                        stato = statoRisultato.Risultato
                    End If

                Next

                ' ***** metto stato del paragrafo come precedenza non valutata > valutazione solo fine tuning > valutata da arecibo ***

                If statoNonValutata = 0 And statoValutataNonValida = 0 And statoValutataValida = 0 Then
                    drIndice.reqArStato = -1
                ElseIf statoNonValutata = 0 And Not statoValutataNonValida = 0 And statoValutataValida = 0 Then
                    drIndice.reqArStato = 1
                ElseIf statoValutataValida = 0 And Not statoNonValutata = 0 And Not statoValutataNonValida = 0 Then
                    drIndice.reqArStato = 2
                ElseIf statoValutataValida <> 0 Then
                    drIndice.reqArStato = 2
                Else
                    drIndice.reqArStato = 0
                End If

                drIndice.reqArRisultato = stato

            End If

            ' The write-back runs for every entry, including entries that are not "REV", which are
            ' returned unchanged.
            ClassMain.IndiceElementi(i) = drIndice

        Next

    End Sub

    ''' <summary>
    ''' Adds the compiled elements of one paragraph, identified by section, chapter, requirement and
    ''' paragraph numbers, to ClassMain.SequenzaElementiCompilativi. They are sorted by ecOrdine,
    ''' and each one carries the descriptions of its parent levels.
    ''' </summary>
    Private Sub AggiungiSequenzaElementiCompilativi(ByVal codificaElemento As String, ByVal eleSezione As String, ByVal eleCapitolo As String, ByVal eleRequisito As String, ByVal eleParagrafo As String, ByVal desParagrafo As String)

        Dim codPadreSezione As String = "SEC"
        Dim codPadreCapitolo As String = "CAC"
        Dim codPadreRequisito As String = "REC"
        Dim codPadreParagrafo As String = "PAR"

        Dim Wfiltro As String = "sezNumero = '" & eleSezione & "' and ccNumero = '" & eleCapitolo & "' and rcNumero = '" & eleRequisito & "' and parNumero = '" & eleParagrafo & "'"
        ' The filter compares all four numbers as strings, so the caller's values must match the
        ' stored text exactly.
        Dim dv As New DataView(dsModulo.Tables("ElementiCompilativi"), Wfiltro, "ecOrdine", DataViewRowState.CurrentRows)

        'Utilizzo nei prossimi giri...'
        ClassMain.dvElementiCompilativi = dv

        If dv.Count > 0 Then        ' elemento compilativo relativo al paragrafo

            Dim eleSezioneCodifica As String = ""
            Dim eleCapitoloCodifica As String = ""
            Dim eleRequisitoCodifica As String = ""
            Dim eleparagrafoCodifica As String = ""

            Dim eleSezioneDes As String = ""
            Dim eleCapitoloDes As String = ""
            Dim eleRequisitoDes As String = ""
            Dim eleParagrafoDes As String = ""

            eleSezioneCodifica = codPadreSezione & "," & eleSezione
            ' Keys list the element first, then its ancestors from the top down. For section 1,
            ' chapter 2, requirement 3 and paragraph 4, this gives "CAC,2,SEC,1",
            ' "REC,3,SEC,1,CAC,2" and "PAR,4,SEC,1,CAC,2,REC,3". These must match the key format
            ' of DescrizioniElementi.
            eleCapitoloCodifica = codPadreCapitolo & "," & eleCapitolo & "," & codPadreSezione & "," & eleSezione
            eleRequisitoCodifica = codPadreRequisito & "," & eleRequisito & "," & codPadreSezione & "," & eleSezione & "," & codPadreCapitolo & "," & eleCapitolo
            eleparagrafoCodifica = codPadreParagrafo & "," & eleParagrafo & "," & codPadreSezione & "," & eleSezione & "," & codPadreCapitolo & "," & eleCapitolo & "," & codPadreRequisito & "," & eleRequisito

            eleSezioneDes = ClassMain.DescrizioniElementi(eleSezioneCodifica)
            eleCapitoloDes = ClassMain.DescrizioniElementi(eleCapitoloCodifica)
            eleRequisitoDes = ClassMain.DescrizioniElementi(eleRequisitoCodifica)
            eleParagrafoDes = ClassMain.DescrizioniElementi(eleparagrafoCodifica)

            ' The value stored is the list count before this paragraph's rows are added. It is
            ' therefore the index of the paragraph's first compiled element, and its rows follow
            ' in a continuous run.
            ClassMain.SequenzaElementiCompilativiHT.Add(codificaElemento, ClassMain.SequenzaElementiCompilativi.Count)

            For i As Integer = 0 To dv.Count - 1

                Dim drSequenzaElementiCompilativi As ClassMain.StrSequenzaElementiCompilativi

                drSequenzaElementiCompilativi.eleSezione = eleSezione
                drSequenzaElementiCompilativi.eleSezioneDes = eleSezioneDes
                drSequenzaElementiCompilativi.eleCapitolo = eleCapitolo
                drSequenzaElementiCompilativi.eleCapitoloDes = eleCapitoloDes
                drSequenzaElementiCompilativi.eleRequisito = eleRequisito
                drSequenzaElementiCompilativi.eleRequisitoDes = eleRequisitoDes
                drSequenzaElementiCompilativi.eleParagrafo = eleParagrafo
                drSequenzaElementiCompilativi.eleParagrafoDes = eleParagrafoDes
                ' The row is read through the global view, which is the same dv assigned above, so
                ' the order is ecOrdine.
                drSequenzaElementiCompilativi.eleElementoCompilativo = ClassMain.dvElementiCompilativi(i)("ecCodice").ToString
                drSequenzaElementiCompilativi.eleElementoCompilativoDes = ClassMain.dvElementiCompilativi(i)("ecEtichetta").ToString

                ClassMain.SequenzaElementiCompilativi.Add(drSequenzaElementiCompilativi)

            Next

        End If
    End Sub

    ''' <summary>
    ''' Returns False only if the DWM call throws, for example when the library or entry point is
    ''' missing. A failure the call reports without an exception still returns True.
    ''' </summary>
    Private Function ControlAero(ByVal enable As Boolean) As Boolean
        Try
            If enable = True Then DwmEnableComposition(DWM_EC_ENABLECOMPOSITION)
            If enable = False Then DwmEnableComposition(DWM_EC_DISABLECOMPOSITION)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Any non-zero value from DwmIsCompositionEnabled means composition is on. If the call throws,
    ''' for example on systems without the DWM library, the answer is False.
    ''' </summary>
    Private Function IsAeroEnabled() As Boolean
        Dim pfEnabled As Long
        Try
            DwmIsCompositionEnabled(pfEnabled)
            If pfEnabled <> 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Composition needs Windows Vista or later, whose NT major version is 6 or higher. Only the
    ''' major number is checked.
    ''' </summary>
    Private Function IsOSWithAero() As Boolean

        Try
            If (System.Environment.OSVersion.Version.Major >= 6) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function


#End Region


End Class

#End Region
