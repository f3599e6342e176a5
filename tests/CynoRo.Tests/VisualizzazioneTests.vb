Imports System.Reflection

''' <summary>The evaluation module views: tree, lists, paragraph items, norms, evaluation index, linked files.</summary>
Public Class VisualizzazioneTests

    ''' <summary>
    ''' Set by Apri and used by the SQL helpers to reach the document open in the main window.
    ''' </summary>
    Private documento As String

    Private Function Apri() As frmMain
        Dim frm As frmMain = Programma.Avvia()
        documento = Programma.NuovoDocumento(frm)
        Return frm
    End Function

    ''' <summary>Selects in the tree the node whose tag starts with the given text, as a click does.</summary>
    Private Shared Sub Seleziona(ByVal frm As frmMain, ByVal inizio As String)
        ' Nodo finds the node whose tag starts with the given text; DoEvents lets the selection
        ' handlers fill the lists and tabs before the asserts.
        frm.ObjTree.SelectedNode = Programma.Nodo(frm.ObjTree.Nodes, inizio)
        Application.DoEvents()
    End Sub

    ''' <summary>A double-click on the item of a list: the item is selected, then the list's DoubleClick handler runs.</summary>
    Private Shared Sub DoppioClic(ByVal frm As frmMain, ByVal lista As ListView, ByVal indice As Integer)
        lista.Items(indice).Selected = True
        ' The handler is found by the name "<list>_DoubleClick", so it runs with the list as
        ' sender even though no real click happens.
        Programma.ChiamaSu(frm, lista.Name & "_DoubleClick", lista, EventArgs.Empty)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The indices of the visible tabs of utcMain, which the asserts use to tell which view is
    ''' showing.
    ''' </summary>
    Private Shared Function Visibili(ByVal frm As frmMain) As Integer()
        Return Enumerable.Range(0, frm.utcMain.Tabs.Count).Where(Function(i) frm.utcMain.Tabs(i).Visible).ToArray()
    End Function

    Private Shared Function Codifica(ByVal frm As frmMain) As String
        ' Returns the tag the main form composes for the selected element, so it can be compared
        ' with the node tags.
        Return CStr(Programma.ChiamaSu(frm, "ComponiCodificaElementoSelezionato"))
    End Function

    <Fact>
    Public Sub SezioneCapitoloRequisitoParagrafoDalAlberoEDalleListe()
        Dim frm As frmMain = Apri()
        ' The trailing text is a prefix; "SEC,A" selects the section, which shows only tab 0 with
        ' its chapters.
        Seleziona(frm, "SEC,A")
        Assert.Equal({0}, Visibili(frm))
        Assert.Equal({"Capitolo A.1", "Capitolo A.2"}, Testi(frm.lsvCapitoli))

        DoppioClic(frm, frm.lsvCapitoli, 0)
        Assert.Equal({1}, Visibili(frm))
        Assert.Equal({"Requisito A.1.1", "Requisito A.1.2"}, Testi(frm.lsvRequisiti))
        ' The second item of the summary list holds the chapter's number and title.
        Assert.Equal("Capitolo A.1 Identificativi della macchina", frm.lsvRequisitiRiepilogo.Items(1).Text.Trim())

        DoppioClic(frm, frm.lsvRequisiti, 0)
        ' A requirement shows tabs 3 and 8 together, one with its paragraphs.
        Assert.Equal({3, 8}, Visibili(frm))
        Assert.Equal({"Paragrafo A.1.1.1"}, Testi(frm.lsvParagrafi))
        Assert.Equal(4, frm.lsvParagrafi.Items(0).ImageIndex)

        DoppioClic(frm, frm.lsvParagrafi, 0)
        Assert.Equal({4, 8}, Visibili(frm))
        Assert.Equal(2, frm.grdElementiCompilativi.Rows.Count)
        ' The paragraph's tag lists its type and code, then its section, chapter and requirement,
        ' each as a pair.
        Assert.Equal("PAR,A.1.1.1,SEC,A,CAC,A.1,REC,A.1.1", CStr(frm.ObjTree.SelectedNode.Tag))
    End Sub

    <Fact>
    Public Sub CommaNelCapitoloDemoEPrecedenteSuccessivo()
        Dim frm As frmMain = Apri()
        ' The trailing comma keeps the prefix from matching a longer code that starts with 1.1.2.
        Seleziona(frm, "REV,1.1.2,")
        Assert.Equal({2, 8}, Visibili(frm))
        DoppioClic(frm, frm.lsvCommi, 0)
        ' Opening a comma shows tabs 5 to 8, and its text box is filled.
        Assert.Equal({5, 6, 7, 8}, Visibili(frm))
        Assert.NotEqual("", frm.rtbComma.Text)
        Assert.Equal("COM,1.1.2_1,SEV,1,CAV,1.1,REV,1.1.2", CStr(frm.ObjTree.SelectedNode.Tag))

        ' Avanti moves to the next comma of the same requirement and selects its node in the tree.
        Programma.Clicca(frm, "btnAvanti")
        Assert.Equal("1.1.2_2", ClassMain.ElementoSelezionato.eleComma)
        Assert.StartsWith("COM,1.1.2_2,", CStr(frm.ObjTree.SelectedNode.Tag))
        Programma.Clicca(frm, "btnIndietro")
        Assert.Equal("1.1.2_1", ClassMain.ElementoSelezionato.eleComma)
    End Sub

    <Fact>
    Public Sub FuoriDalCapitoloDemoIlMessaggioERitornoAllaPrimaSezione()
        Dim frm As frmMain = Apri()
        ' A chapter outside the demo one still lists its requirements; a requirement of it is refused.
        Programma.ConDialoghi(Sub() Seleziona(frm, "CAV,1.2,"))
        Assert.Equal({"Requisito 1.2.1", "Requisito 1.2.2"}, Testi(frm.lsvRequisiti))
        Dim visti = Programma.ConDialoghi(Sub() Seleziona(frm, "REV,1.2.1,"))
        Assert.Contains(visti, Function(t) t.Contains("Funzione non disponibile in Versione Demo"))
        ' After the refusal the selection returns to the first root node, whose chapter list is
        ' shown again.
        Assert.Same(frm.ObjTree.Nodes(0), frm.ObjTree.SelectedNode)
        Assert.Equal({"Capitolo A.1", "Capitolo A.2"}, Testi(frm.lsvCapitoli))

        ' Next from the last comma of chapter 1.1 reaches a comma of 1.2: refused the same way.
        Programma.SelezionaComma(frm, "1.1.4_1")
        ' Avanti from the last comma of 1.1 reaches 1.2, which is refused like a direct selection.
        visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "btnAvanti"))
        Assert.Contains(visti, Function(t) t.Contains("Funzione non disponibile in Versione Demo"))
        Assert.Same(frm.ObjTree.Nodes(0), frm.ObjTree.SelectedNode)
    End Sub

    <Fact>
    Public Sub NormeDettaglioAggiuntaAlQuadroNormativoEDuplicato()
        Dim frm As frmMain = Apri()
        Seleziona(frm, "REV,1.1.2,")
        ' The norms of the selected requirement, in the list's order.
        Assert.Equal({"2006/42/CE", "UNI EN ISO 12100"}, Testi(frm.lsvNorme))
        frm.lsvNorme.Items(0).Selected = True
        Application.DoEvents()
        Assert.Contains("Direttiva 2006/42/CE relativa alle macchine", frm.rtbNormeDettaglio.Text)

        Dim riferimento As String = ""
        ' Adding a norm opens the framework's edit form prefilled with the selected reference; OK
        ' saves it.
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarNorme, "btnAggiungiaQuadroNormativoNorme"),
                              Sub(f)
                                  Dim q As FrmEditQuadroNormativo = CType(f, FrmEditQuadroNormativo)
                                  riferimento = q.txtRiferimento.Text
                                  q.btnOk.PerformClick()
                              End Sub)
        Assert.Equal("2006/42/CE", riferimento)
        Dim r = Programma.Righe(documento, "SELECT norRiferimento, norTitolo, norTipo FROM Norme")
        Assert.Equal(1, r.Rows.Count)
        ' The stored title is the norm's full title shown in the detail.
        Assert.Equal("Direttiva 2006/42/CE relativa alle macchine", CStr(r.Rows(0)("norTitolo")))

        ' The norm link toolbar button shows a message that the link is not enabled.
        Dim visti = Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarNorme, "btnCollegamentoNormeNorme"))
        Assert.Contains(visti, Function(t) t.Contains("Il Collegamento alle Norme non è stato abilitato"))
    End Sub

    <Fact>
    Public Sub ElementiCompilativiModificaSequenzaERiapertura()
        Dim frm As frmMain = Apri()
        Seleziona(frm, "PAR,A.1.1.1,")
        frm.grdElementiCompilativi.ActiveRow = frm.grdElementiCompilativi.Rows(0)
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbParagrafo, "btnModificaElementoCompilativo"),
                              Sub(f)
                                  Dim m As FrmEditElementiCompilativi = CType(f, FrmEditElementiCompilativi)
                                  m.txtElementoCompilativo.Text = "ACME Srl"
                                  m.btnOk.PerformClick()
                              End Sub)
        ' The grid's ecNoteUtente cell shows the value written in the edit form.
        Assert.Equal("ACME Srl", CStr(frm.grdElementiCompilativi.Rows(0).Cells("ecNoteUtente").Value))

        Dim risultatoDopoAvanti As DialogResult = DialogResult.Abort
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbParagrafo, "btnSequenzaElementoCompilativo"),
                              Sub(f)
                                  Dim s As FrmSequenzaElementiCompilativi = CType(f, FrmSequenzaElementiCompilativi)
                                  Assert.Equal("ACME Srl", s.txtElementoCompilativo.Text)
                                  ' Avanti saves the current value and moves to the next element
                                  ' in the same dialog, so the text typed next belongs to the
                                  ' second element.
                                  s.btnAvanti.PerformClick()
                                  ' Avanti moves on and leaves the dialog open: no result is set.
                                  risultatoDopoAvanti = s.DialogResult
                                  s.txtElementoCompilativo.Text = "Via Roma 1"
                                  s.btnChiudi.PerformClick()
                              End Sub)
        Assert.Equal(DialogResult.None, risultatoDopoAvanti)
        Dim r = Programma.Righe(documento, "SELECT ecCodice, ecValore FROM ElementiCompilativi ORDER BY ecCodice")
        ' Ordered by ecCodice, so the address code comes before the company code whatever order
        ' they were entered in.
        Assert.Equal({"FAB_INDIRIZZO=Via Roma 1", "FAB_RAGSOC=ACME Srl"}, r.Rows.Cast(Of DataRow)().Select(Function(x) x(0) & "=" & x(1)).ToArray())

        Programma.Apri(frm, documento)
        Seleziona(frm, "PAR,A.1.1.1,")
        ' After reopening, the second grid row holds the address, so the value written through the
        ' sequence dialog was saved.
        Assert.Equal("Via Roma 1", CStr(frm.grdElementiCompilativi.Rows(1).Cells("ecNoteUtente").Value))
    End Sub

    <Fact>
    Public Sub IndiceDiValutazioneAlberiStatiEspandiComprimiEVaiBloccato()
        Dim frm As frmMain = Apri()
        ' A summary row for comma 1.1.2_1 gives that comma a state, so the trees show it as
        ' evaluated.
        Esegui(documento, "INSERT INTO FtRiepilogo (comCodice, ftrStato, ftrRisultato) VALUES (@p0, @p1, @p2)", "1.1.2_1", 1, 2)
        Dim ar As String() = Nothing, ft As String() = Nothing, immagini As Integer() = Nothing
        Dim chiusi As Boolean, aperti As Boolean, vai As List(Of String) = Nothing, aperta As Boolean
        Programma.ConDialoghi(Sub() Programma.Clicca(frm, "btnIndiceValutazione"),
                              Sub(f)
                                  If Not TypeOf f Is FrmIndiceValutazione Then Return
                                  Dim i As FrmIndiceValutazione = CType(f, FrmIndiceValutazione)
                                  Dim rischi As TreeView = i.trvAnalisideiRischi, fascicolo As TreeView = i.trvFascicoloTecnico
                                  ar = rischi.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray()
                                  ' The children of the technical file's first node, its commas.
                                  ft = fascicolo.Nodes(0).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray()
                                  immagini = {fascicolo.Nodes(0).ImageIndex, fascicolo.Nodes(0).Nodes(2).ImageIndex}
                                  i.btnComprimi.PerformClick()
                                  chiusi = Not rischi.Nodes(0).IsExpanded
                                  i.btnEspandi.PerformClick()
                                  aperti = rischi.Nodes(0).IsExpanded
                                  ' A nested ConDialoghi records the windows opened by Vai inside
                                  ' the index dialog.
                                  vai = Programma.ConDialoghi(Sub() i.btnVai.PerformClick())
                                  aperta = i.Visible
                              End Sub)
        Assert.Equal(6, ar.Length)
        Assert.Equal("Requisito 1.1.2 Principi di integrazione della sicurezza (Da Valutare)", ar(0))
        ' The requirement sums up its commas: one evaluated and compliant, one to evaluate.
        Assert.Equal(3, ft.Length)
        Assert.Equal("Comma 1 Eliminazione o riduzione dei rischi (Valutato) (Conforme)", ft(0))
        ' The state icons: shown beside a requirement with a state, none beside a comma without one.
        Assert.NotEqual(0, immagini(0))
        Assert.Equal(0, immagini(1))
        Assert.True(chiusi)
        Assert.True(aperti)
        Assert.Contains(vai, Function(t) t.Contains("Funzione non disponibile in Versione Demo"))
        Assert.True(aperta)
        ' After the refused Vai no element of the index is kept as selected.
        Assert.Equal("", ClassMain.AppStato.elementoSelezionatoIndicediValutazione)
    End Sub

    <Fact>
    Public Sub CollegamentiFilesMancantiInRosaEControlloImmagini()
        Dim frm As frmMain = Apri()
        Dim cartella As String = Programma.CartellaTemporanea()
        Programma.Immagine(Path.Combine(cartella, "copertina.jpg"), 20, 10)
        ' The cover points to an image that exists, so its row reads "Ok".
        Esegui(documento, "INSERT INTO Copertine (copCodice, copFile, copPercorso, immZoneFile) VALUES (@p0, @p1, @p2, @p3)", "copertina", "copertina.jpg", cartella, "")
        ' An image row names a file that is never written, so its row reads "Non trovato".
        Esegui(documento, "INSERT INTO FtImmagini (comCodice, ftiFile, ftiOrdine, ftiPercorso) VALUES (@p0, @p1, @p2, @p3)", "1.1.2_1", "manca.jpg", 10, cartella)

        Dim righe As ListViewItem() = Nothing, dopo As String() = Nothing, aperta As Boolean
        Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuCollegamentiFiles"),
                                          Sub(f)
                                              If Not TypeOf f Is FrmCollegamentiFiles Then
                                                  ' The question box is answered Yes.
                                                  Si(f)
                                                  Return
                                              End If
                                              Dim c As FrmCollegamentiFiles = CType(f, FrmCollegamentiFiles)
                                              righe = c.lsvFiles.Items.Cast(Of ListViewItem)().ToArray()
                                              c.btnCompatibilitaFiles.PerformClick()
                                              dopo = c.lsvFiles.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
                                              ' DialogResult still None means the image check did
                                              ' not close the dialog.
                                              aperta = c.DialogResult = DialogResult.None
                                          End Sub)
        Assert.Equal({"Ok", "Non trovato"}, righe.Select(Function(i) i.Text).ToArray())
        ' The fourth column of the missing row holds its file name.
        Assert.Equal("manca.jpg", righe(1).SubItems(3).Text)
        ' Only the missing file's row is coloured LightPink.
        Assert.Equal(Drawing.Color.LightPink, righe(1).BackColor)
        Assert.NotEqual(Drawing.Color.LightPink, righe(0).BackColor)
        ' The image check reads the cover as an image and keeps the dialog open.
        Assert.Equal({"Ok", "Non trovato"}, dopo)
        Assert.True(aperta)
        ' The errors message is among the windows recorded by ConDialoghi.
        Assert.Contains(visti, Function(t) t.Contains("Sono stati rilevati degli errori"))
    End Sub

    <Fact>
    Public Sub IndiceElementiNellOrdineDellAlberoConPosizioniEPadri()
        Dim frm As frmMain = Apri()
        ' The element index as built when the document opens, in tree order.
        Dim codici = ClassMain.IndiceElementi.Cast(Of ClassMain.StrIndiceElementi)().Select(Function(x) x.codificaElemento).ToList()
        Assert.Equal({"SEC,A", "CAC,A.1,SEC,A", "REC,A.1.1,SEC,A,CAC,A.1", "PAR,A.1.1.1,SEC,A,CAC,A.1,REC,A.1.1"}, codici.Take(4).ToArray())
        For i As Integer = 0 To codici.Count - 1
            ' IndiceElementiHT maps each code to its position in the list, so the two must agree
            ' for every element.
            Assert.Equal(i, CInt(ClassMain.IndiceElementiHT(codici(i))))
            Assert.NotNull(Programma.Nodo(frm.ObjTree.Nodes, codici(i)))
        Next
        Dim comma = CType(ClassMain.IndiceElementi(codici.IndexOf("COM,1.1.2_1,SEV,1,CAV,1.1,REV,1.1.2")), ClassMain.StrIndiceElementi)
        ' The parent code is the comma's requirement with its own ancestors, with no comma part.
        Assert.Equal("REV,1.1.2,SEV,1,CAV,1.1", comma.codificaElementoPadre)
        Assert.Equal("1.1.2_1", comma.codiceComma)
    End Sub

    <Fact>
    Public Sub CodificaDellElementoSelezionatoPerOgniTipo()
        Dim frm As frmMain = Apri()
        Seleziona(frm, "CAC,A.2,")
        Assert.Equal("CAC,A.2,SEC,A", Codifica(frm))
        Seleziona(frm, "REV,1.1.3,")
        Assert.Equal("REV,1.1.3,SEV,1,CAV,1.1", Codifica(frm))
        Seleziona(frm, "PAR,A.2.1.2,")
        Assert.Equal("PAR,A.2.1.2,SEC,A,CAC,A.2,REC,A.2.1", Codifica(frm))
        Programma.SelezionaComma(frm, "1.1.3_1")
        Assert.Equal("COM,1.1.3_1,SEV,1,CAV,1.1,REV,1.1.3", Codifica(frm))
        ' A type the composer does not know gives an empty code.
        ClassMain.ElementoSelezionato.eleTipo = "ALTRO"
        Assert.Equal("", Codifica(frm))
    End Sub

    <Fact>
    Public Sub MovimentoSaltaSezioniCapitoliERequisitiEsiFermaAgliEstremi()
        ' Each move goes through the Avanti and Indietro buttons and is read back as the composed
        ' code of the new selection.
        Dim frm As frmMain = Apri()
        ' From a paragraph the next stop is the next paragraph, past its requirement.
        Seleziona(frm, "PAR,A.1.1.1,")
        Programma.Clicca(frm, "btnAvanti")
        Assert.Equal("PAR,A.1.2.1,SEC,A,CAC,A.1,REC,A.1.2", Codifica(frm))
        ' Back from the first comma of section 1 reaches the last paragraph of section A.
        Programma.SelezionaComma(frm, "1.1.2_1")
        Programma.Clicca(frm, "btnIndietro")
        Assert.Equal("PAR,A.2.1.2,SEC,A,CAC,A.2,REC,A.2.1", Codifica(frm))
        ' Nothing before the first paragraph: the selection stays.
        Seleziona(frm, "PAR,A.1.1.1,")
        Programma.Clicca(frm, "btnIndietro")
        Assert.Equal("PAR,A.1.1.1,SEC,A,CAC,A.1,REC,A.1.1", Codifica(frm))
        ' From a section the next stop is its first paragraph.
        Seleziona(frm, "SEC,A")
        Programma.Clicca(frm, "btnAvanti")
        Assert.Equal("PAR,A.1.1.1,SEC,A,CAC,A.1,REC,A.1.1", Codifica(frm))
    End Sub

End Class
