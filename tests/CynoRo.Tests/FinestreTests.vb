Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl

''' <summary>
''' The program's windows: every form builds from its designer code and resources, the main window
''' has what its handlers reach, and the grids, tabs and tools behave as the program's jobs expect.
''' </summary>
Public Class FinestreTests

    <Fact>
    Public Sub OgniFinestraDelProgrammaSiCostruisceConLeSueRisorse()
        Programma.Avvia()
        Dim tipi = GetType(frmMain).Assembly.GetTypes().Where(Function(t) GetType(Form).IsAssignableFrom(t) AndAlso Not t.IsAbstract).ToList()
        Dim errori As New List(Of String)

        Programma.ConDialoghi(Sub()
                                  For Each tipo In tipi
                                      Try
                                          Using f As Form = CType(Activator.CreateInstance(tipo), Form)
                                          End Using
                                      Catch ex As Exception
                                          Dim causa As Exception = If(ex.InnerException, ex)
                                          errori.Add(tipo.Name & ": " & causa.GetType().Name & " " & causa.Message)
                                      End Try
                                  Next
                              End Sub)

        Assert.Equal(68, tipi.Count)
        Assert.Empty(errori)
    End Sub

    <Fact>
    Public Sub LaFinestraPrincipaleHaGliStrumentiELeSchedeCheIGestoriUsano()
        Dim frm As frmMain = Programma.Avvia()

        Dim strumenti = ("mnuNuovo mnuApri mnuChiudi mnuDocumentiRecenti mnuPreferenze mnuStampa mnuDistribuzioneDocumento " &
            "mnuConvertiDocumento mnuImportaVersionePrecedente mnuIndicediValutazione mnuCopertina mnuIntestazione " &
            "mnuTabellaRevisioni mnuQuadroNormativo mnuEsci mnuDocumentiAllegati mnuToDoList mnuNoteDocumento " &
            "mnuProprietaDocumento mnuInformazioniDocumento mnuCollegamentiFiles mnuFasiVita mnuGestioneZone mnuMisRischi " &
            "mnuModelli mnuOperazioni mnuPittogrammi mnuRegistrazione mnuAiuto mnuControllaAggiornamenti " &
            "mnuSitoWebCalsafen mnuInformazioniDsBranotixFast mnuImportaDati btnNuovo btnApri btnStampa btnAvanti btnIndietro " &
            "btnCopertina btnIntestazione btnTabellaRevisioni btnQuadroNormativo btnIndiceValutazione btnCollegamentiFiles " &
            "btnProgrammaEsterno").Split(" "c).ToList()
        For i As Integer = 1 To 20
            strumenti.Add("btndoc" & i.ToString("00"))
        Next
        Dim mancanti = strumenti.Where(Function(k)
                                           Try
                                               Return frm.UltraToolbarsManagerMain.Tools(k) Is Nothing
                                           Catch ex As ArgumentException
                                               Return True
                                           End Try
                                       End Function).ToList()
        Assert.Empty(mancanti)

        Assert.Equal(9, frm.utcMain.Tabs.Count)
        Assert.Equal("fascicolo", frm.utcMain.Tabs(6).Key)
        Assert.Equal("analisi", frm.utcMain.Tabs(7).Key)
        For Each chiave In {"riepilogo", "valutazione", "allegati", "immagini", "aiuti", "esempi"}
            Assert.Equal(chiave, frm.utcFascicoloTecnico.Tabs(chiave).Key)
        Next
        For Each chiave In {"riepilogo", "valutazione", "commenti", "immagini", "aiuti", "criticita"}
            Assert.Equal(chiave, frm.utcAnalisiRischi.Tabs(chiave).Key)
        Next

        ' Each tab tool bar carries the buttons its ButtonClick handler tells apart by Tag.
        Dim pulsanti As New Dictionary(Of ToolBar, String) From {
            {frm.tbarFascicoloTecnicoRiepilogo, "btnModificaFtRiepilogo"},
            {frm.tbarFascicoloTecnicoValutazione, "btnNuovoFtValutazione btnModificaFtValutazione btnEliminaFtValutazione"},
            {frm.tbarFascicoloTecnicoAllegati, "btnNuovoFtAllegati btnModificaFtAllegati btnEliminaFtAllegati btnArchivioFtAllegati"},
            {frm.tbarFascicoloTecnicoImmagini, "btnNuovoFtImmagini btnModificaFtImmagini btnEliminaFtImmagini btnAnteprimaFtImmagini btnApriFileFtImmagini btnApriCartellaFtImmagini"},
            {frm.tbarFascicoloTecnicoEsempi, "btnCopiaFtEsempi"},
            {frm.tbarAnalisiRischiRiepilogo, "btnModificaArRiepilogo btnValutazioneAssistitaArRiepilogo"},
            {frm.tbarAnalisiRischiValutazione, "btnNuovoArValutazione btnModificaArValutazione btnEliminaArValutazione"},
            {frm.tbarAnalisiRischiCommenti, "btnVisualizzaArCommenti"},
            {frm.tbarAnalisiRischiImmagini, "btnNuovoArImmagini btnModificaArImmagini btnEliminaArImmagini btnAnteprimaArImmagini btnApriFileArImmagini btnApriCartellaArImmagini"},
            {frm.tbarAnalisiRischiCriticita, "btnNuovoArCriticita btnModificaArCriticita btnEliminaArCriticita btnTipologiaArCriticita"},
            {frm.tbParagrafo, "btnModificaElementoCompilativo btnSequenzaElementoCompilativo"},
            {frm.tbarNorme, "btnCollegamentoNormeNorme btnAggiungiaQuadroNormativoNorme"}}
        For Each coppia In pulsanti
            Dim etichette = coppia.Key.Buttons.Cast(Of ToolBarButton)().Select(Function(b) CStr(b.Tag)).ToList()
            For Each etichetta In coppia.Value.Split(" "c)
                Assert.Contains(etichetta, etichette)
            Next
        Next
    End Sub

    <Fact>
    Public Sub UnClicSulMenuApreLaFinestraSoloQuandoLoStrumentoEAbilitato()
        Dim frm As frmMain = Programma.Avvia()
        Dim copertina As ToolStripItem = VoceDiMenu(frm, "mnuCopertina")
        Assert.False(copertina.Enabled)
        Assert.Empty(Programma.ConDialoghi(Sub() copertina.PerformClick()))

        Programma.NuovoDocumento(frm)

        Assert.True(copertina.Enabled)
        Dim visti = Programma.ConDialoghi(Sub() copertina.PerformClick())
        Assert.Contains(visti, Function(t) t.StartsWith("FrmEditCopertina"))
    End Sub

    <Fact>
    Public Sub LArchivioNormeMostraLeRigheConLaDisposizioneDelDesigner()
        Dim frm As frmMain = Programma.Avvia()
        Programma.NuovoDocumento(frm)
        Using archivio As New FrmArchivioNorme
            archivio.Show()
            Application.DoEvents()
            Dim griglia As UltraGrid = archivio.grdArchivioNorme
            Dim colonne = griglia.DisplayLayout.Bands(0).Columns

            ' Norms only (no directives "U" or dispositions "L"), with the designer's captions, order and hidden
            ' columns kept once the module's table is bound, and the reference the InitializeRow handler builds.
            Assert.Equal(3, griglia.Rows.Count)
            Assert.Equal("Riferimento", colonne("norRiferimentoCompleto").Header.Caption)
            Assert.Equal(0, colonne("norRiferimentoCompleto").Header.VisiblePosition)
            Assert.True(colonne("norUnicei").Hidden)
            Assert.True(colonne("norOrdinamentoUno").Hidden)
            Assert.False(colonne("norTitolo").Hidden)
            Assert.Equal("UNI EN ISO 12100 Rev. (2010)", griglia.Rows(0).Cells("norRiferimentoCompleto").Text)
            Assert.Same(griglia.Rows(0), griglia.ActiveRow)

            ' Activating a row selects it, through the form's AfterRowActivate handler.
            griglia.ActiveRow = griglia.Rows(2)
            Assert.True(griglia.Rows(2).Selected)
            Assert.Equal(1, griglia.Selected.Rows.Count)
            Assert.Same(griglia.Rows(2), griglia.Selected.Rows(0))
        End Using
    End Sub

    <Fact>
    Public Sub OgniSchedaMostraLaSuaPaginaETornareAlFascicoloRiportaAlRiepilogo()
        Dim frm As frmMain = Programma.Avvia()
        Programma.NuovoDocumento(frm)
        frm.ObjTree.SelectedNode = Programma.Nodo(frm.ObjTree.Nodes, "COM,1.1.2_1,")
        Application.DoEvents()
        frm.utcMain.Tabs("fascicolo").Selected = True
        frm.utcFascicoloTecnico.Tabs("valutazione").Selected = True
        Application.DoEvents()
        Assert.True(frm.utcFascicoloTecnico.Tabs("valutazione").TabPage.Visible)
        Assert.False(frm.utcFascicoloTecnico.Tabs("riepilogo").TabPage.Visible)

        frm.utcMain.Tabs("analisi").Selected = True
        frm.utcMain.Tabs("fascicolo").Selected = True
        Application.DoEvents()

        Assert.Equal("riepilogo", frm.utcFascicoloTecnico.SelectedTab.Key)
        Assert.True(frm.utcFascicoloTecnico.Tabs("riepilogo").TabPage.Visible)
        Assert.False(frm.utcFascicoloTecnico.Tabs("valutazione").TabPage.Visible)
        Assert.False(frm.utcMain.Tabs("analisi").TabPage.Visible)
    End Sub

    ' The menu entry or tool bar button the tool bar manager shows for a tool.
    Private Shared Function VoceDiMenu(ByVal frm As Form, ByVal chiave As String) As ToolStripItem
        Dim voci As New List(Of ToolStripItem)
        Dim raccogli As Action(Of ToolStripItemCollection) = Nothing
        raccogli = Sub(items)
                       For Each voce As ToolStripItem In items
                           voci.Add(voce)
                           If TypeOf voce Is ToolStripDropDownItem Then raccogli(DirectCast(voce, ToolStripDropDownItem).DropDownItems)
                       Next
                   End Sub
        Dim daVedere As New Queue(Of Control)({frm})
        While daVedere.Count > 0
            Dim c = daVedere.Dequeue()
            If TypeOf c Is ToolStrip Then raccogli(DirectCast(c, ToolStrip).Items)
            For Each figlio As Control In c.Controls
                daVedere.Enqueue(figlio)
            Next
        End While
        Return voci.First(Function(v) v.Name = chiave)
    End Function

End Class
