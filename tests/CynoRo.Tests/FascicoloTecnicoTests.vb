Imports System.Drawing
Imports System.Reflection
Imports Infragistics.Win.UltraWinGrid

''' <summary>The technical file tabs of a comma: summary, evaluation rows, attachments, images, aids, examples.</summary>
Public Class FascicoloTecnicoTests

    ''' <summary>
    ''' Every row these tests write or read is tied to this comma code. ApriScheda selects it in the
    ''' tree, and the queries filter on comCodice equal to it.
    ''' </summary>
    Private Const Comma As String = "1.1.2_1"
    Private Const Marcatore As String = "#DSVF3F"

    ''' <summary>
    ''' Path of the document file created by ApriScheda. Each test that calls ApriScheda overwrites
    ''' it, and the SQL checks read the saved rows back from this file.
    ''' </summary>
    Private documento As String

#Region " Jobs "

    ''' <summary>
    ''' Combo values 1 and 4 must show in the summary list as "Valutato" and "Applicabile", and be
    ''' stored as the same numbers in FtRiepilogo.
    ''' </summary>
    <Fact>
    Public Sub RiepilogoStatoERisultatoSalvatiEMostrati()
        Dim frm As frmMain = ApriScheda("riepilogo")
        ' As used throughout, ConDialoghi runs the first action and hands each form that opens to
        ' the second. Here that form is the summary edit form.
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarFascicoloTecnicoRiepilogo, "btnModificaFtRiepilogo"),
                              Sub(f)
                                  Controllo(Of UltraCombo)(f, "cboStato").Value = 1
                                  Controllo(Of UltraCombo)(f, "cboRisultato").Value = 4
                                  Controllo(Of Button)(f, "btnOk").PerformClick()
                              End Sub)

        ' The list is read in display order, so the status line must come before the result line.
        Assert.Equal({"Stato: Valutato", "Risultato: Applicabile"}, frm.lsvRiepilogoFt.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
        Dim r = Programma.Righe(documento, "SELECT ftrStato, ftrRisultato FROM FtRiepilogo WHERE comCodice = @p0", Comma)
        ' The stored values are converted to Long so the comparison does not depend on the integer
        ' type the query returns.
        Assert.Equal({1L, 4L}, {CLng(r.Rows(0)(0)), CLng(r.Rows(0)(1))})
    End Sub

    ''' <summary>
    ''' Three rows are added, one is reordered by editing it, and one is deleted. The remaining
    ''' order is then checked in the grid after reopening the file, and in the table.
    ''' </summary>
    <Fact>
    Public Sub ValutazioneNuovaModificataEliminataERiapertaInOrdine()
        Dim frm As frmMain = ApriScheda("valutazione")
        ' This collects the order each new-row form proposes before anything is typed. With an
        ' empty table and 10 added each time, the proposals are 10, 20 and 30.
        Dim proposti As New List(Of String)
        For Each testo In {"Primo", "Secondo", "Terzo"}
            Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarFascicoloTecnicoValutazione, "btnNuovoFtValutazione"),
                                  Sub(f)
                                      proposti.Add(Controllo(Of TextBox)(f, "txtOrdine").Text)
                                      Controllo(Of TextBox)(f, "txtConformita").Text = testo & " EC"
                                      Controllo(Of TextBox)(f, "txtSicurezza").Text = testo & " MA"
                                      Controllo(Of TextBox)(f, "txtCommento").Text = testo & " CO"
                                      Controllo(Of Button)(f, "btnOk").PerformClick()
                                  End Sub)
        Next
        Assert.Equal({"10", "20", "30"}, proposti)
        ' After an insert, the active row is the one just added, here the third.
        Assert.Equal("Terzo EC", frm.grdValutazioneFt.ActiveRow.Cells("ftvEC").Value)

        ' A double click on the first row edits it: it moves to the end of the order.
        Programma.ConDialoghi(Sub() DoppioClic(frm.grdValutazioneFt, 0),
                              Sub(f)
                                  ' Order 40 is above 30, so after saving, the grid reads Secondo
                                  ' (20), Terzo (30), Primo (40).
                                  Controllo(Of TextBox)(f, "txtOrdine").Text = "40"
                                  Controllo(Of TextBox)(f, "txtCommento").Text = "Cambiato"
                                  Controllo(Of Button)(f, "btnOk").PerformClick()
                              End Sub)
        ' The edited comment is looked up by its new order. This proves that both the order and
        ' the comment were saved on the same row.
        Assert.Equal("Cambiato", Programma.Righe(documento, "SELECT ftvCO FROM FtValutazione WHERE ftvOrdine = @p0", 40).Rows(0)(0))

        ' The second row in the grid is deleted after the question.
        frm.grdValutazioneFt.ActiveRow = frm.grdValutazioneFt.Rows(1)
        ' The delete confirmation is passed to Si. visti collects the texts of the dialogs shown,
        ' and the question must be among them. Rows(1) here is Terzo, so Secondo and Primo remain.
        Dim visti = Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarFascicoloTecnicoValutazione, "btnEliminaFtValutazione"), AddressOf Si)
        Assert.Contains(visti, Function(t) t.Contains("Eliminare l'elemento selezionato?"))
        Assert.Equal(2, frm.grdValutazioneFt.Rows.Count)

        ' The file is reopened and the comma selected again, so the grid is rebuilt from disk
        ' rather than from the rows already in memory.
        Programma.Apri(frm, documento)
        Programma.SelezionaComma(frm, Comma, "fascicolo", "valutazione")
        Assert.Equal({"Secondo EC", "Primo EC"}, Colonna(frm.grdValutazioneFt, "ftvEC"))
        ' The table read in ftvOrdine order must match the grid: 20 Secondo, then 40 Primo.
        Assert.Equal({"Secondo EC", "Primo EC"}, Programma.Righe(documento, "SELECT ftvEC FROM FtValutazione ORDER BY ftvOrdine").Rows.Cast(Of DataRow)().Select(Function(x) CStr(x(0))).ToArray())
    End Sub

    ''' <summary>
    ''' A row's three fields are copied to the clipboard, cleared, pasted back and saved. The
    ''' clipboard format is checked, as are the saved values.
    ''' </summary>
    <Fact>
    Public Sub ValutazioneCopiaTuttoEIncollaTuttoAttraversoGliAppunti()
        Dim frm As frmMain = ApriScheda("valutazione")
        Dim appunti As String = Nothing
        Dim incolla As Boolean
        Dim aperta As Boolean
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarFascicoloTecnicoValutazione, "btnNuovoFtValutazione"),
                              Sub(f)
                                  ' The handler receives every form that opens, including message
                                  ' boxes. Those are passed to Si and skipped, so the field steps
                                  ' only run on the edit form.
                                  If f.GetType().Name = "MessageBoxForm" Then
                                      Si(f)
                                      Return
                                  End If
                                  Controllo(Of TextBox)(f, "txtConformita").Text = "Riga uno" & Environment.NewLine & "riga due"
                                  Controllo(Of TextBox)(f, "txtSicurezza").Text = "Con " & Marcatore & Environment.NewLine & Marcatore
                                  Controllo(Of TextBox)(f, "txtCommento").Text = "Commento"
                                  Controllo(Of Button)(f, "btnCopiaTutto").PerformClick()
                                  ' The clipboard is read right after the copy, before the paste
                                  ' can change anything.
                                  appunti = Clipboard.GetText()
                                  ' The paste button is read after the copy, so it must be enabled
                                  ' once the clipboard holds copied data.
                                  incolla = Controllo(Of Button)(f, "btnIncollaTutto").Enabled
                                  ' All three fields are emptied, so the saved values can only
                                  ' come from the paste.
                                  For Each nome In {"txtConformita", "txtSicurezza", "txtCommento"}
                                      Controllo(Of TextBox)(f, nome).Text = ""
                                  Next
                                  Controllo(Of Button)(f, "btnIncollaTutto").PerformClick()
                                  ' Pending window messages are processed so the form's state
                                  ' after the paste is settled before it is checked.
                                  Application.DoEvents()
                                  ' The paste must not close the form. It must still be visible,
                                  ' with no DialogResult set.
                                  aperta = f.Visible AndAlso f.DialogResult = DialogResult.None
                                  Controllo(Of Button)(f, "btnOk").PerformClick()
                              End Sub)

        Assert.True(incolla)
        Assert.True(aperta)
        ' Worked example. The field "Con #DSVF3F" plus a new line plus "#DSVF3F" is written as
        ' "Con  #DSVF3F" and " #DSVF3F". A space is added before every marker inside a field, so
        ' no field line ever equals the bare separator line.
        Assert.Equal(String.Join(Environment.NewLine, {Marcatore, "Riga uno", "riga due", Marcatore, "Con  " & Marcatore, " " & Marcatore, Marcatore, "Commento"}), appunti)
        Dim r = Programma.Righe(documento, "SELECT ftvEC, ftvMA, ftvCO FROM FtValutazione")
        ' The saved values equal what was typed, so the paste removes the added spaces and keeps
        ' the line breaks inside a field.
        Assert.Equal({"Riga uno" & Environment.NewLine & "riga due", "Con " & Marcatore & Environment.NewLine & Marcatore, "Commento"}, {CStr(r.Rows(0)(0)), CStr(r.Rows(0)(1)), CStr(r.Rows(0)(2))})
    End Sub

    ''' <summary>
    ''' A single attachment is added, edited by double click and deleted. Each step is checked in
    ''' the grid and in FtAllegati.
    ''' </summary>
    <Fact>
    Public Sub AllegatiNuovoModificatoEliminato()
        Dim frm As frmMain = ApriScheda("allegati")
        Dim proposto As String = Nothing
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarFascicoloTecnicoAllegati, "btnNuovoFtAllegati"),
                              Sub(f)
                                  proposto = Controllo(Of TextBox)(f, "txtOrdine").Text
                                  Controllo(Of TextBox)(f, "txtNumero").Text = "A1"
                                  Controllo(Of TextBox)(f, "txtDenominazione").Text = "Schema elettrico"
                                  Controllo(Of TextBox)(f, "txtIdentificativo").Text = "SE-01"
                                  Controllo(Of TextBox)(f, "txtCollocazione").Text = "Ufficio"
                                  Controllo(Of TextBox)(f, "txtContenuto").Text = "Quadro principale"
                                  Controllo(Of Button)(f, "btnOk").PerformClick()
                              End Sub)
        ' With no attachments the proposed order is 10, the same starting value as the evaluation
        ' rows.
        Assert.Equal("10", proposto)
        Assert.Equal({"Schema elettrico"}, Colonna(frm.grdAllegatiFt, "ftaDenominazione"))

        Programma.ConDialoghi(Sub() DoppioClic(frm.grdAllegatiFt, 0),
                              Sub(f)
                                  Controllo(Of TextBox)(f, "txtCollocazione").Text = "Archivio"
                                  Controllo(Of Button)(f, "btnOk").PerformClick()
                              End Sub)
        Dim r = Programma.Righe(documento, "SELECT ftaNumero, ftaIdentificativo, ftaCollocazione, ftaContenuto, comCodice FROM FtAllegati")
        ' Only the location was changed in the edit. The other fields must keep their values, and
        ' the row must stay linked to the selected comma.
        Assert.Equal({"A1", "SE-01", "Archivio", "Quadro principale", Comma}, r.Rows(0).ItemArray.Select(Function(x) CStr(x)).ToArray())

        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarFascicoloTecnicoAllegati, "btnEliminaFtAllegati"), AddressOf Si)
        Assert.Equal(0, frm.grdAllegatiFt.Rows.Count)
        Assert.Equal(0, Programma.Righe(documento, "SELECT * FROM FtAllegati").Rows.Count)
    End Sub

    ''' <summary>
    ''' The archive picker opens first. Choosing an entry opens the edit form already filled from
    ''' that entry.
    ''' </summary>
    <Fact>
    Public Sub AllegatoDallArchivioDelModuloPrecompilaLaScheda()
        Dim frm As frmMain = ApriScheda("allegati")
        Dim archivio As New List(Of String)
        Dim precompilati As String() = Nothing
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarFascicoloTecnicoAllegati, "btnArchivioFtAllegati"),
                              Sub(f)
                                  ' Both forms pass through the same handler: the archive picker
                                  ' is told apart by its type, and the other form is the prefilled
                                  ' edit form.
                                  If TypeOf f Is FrmArchivioFtAllegati Then
                                      Dim griglia = Controllo(Of UltraGrid)(f, "grdArchivioAllegatiFt")
                                      archivio.AddRange(Colonna(griglia, "alDenominazione"))
                                      ' The second archive entry, "Libretto di istruzioni", is
                                      ' chosen.
                                      griglia.ActiveRow = griglia.Rows(1)
                                      Controllo(Of Button)(f, "btnAggiungi").PerformClick()
                                  Else
                                      precompilati = {"txtNumero", "txtDenominazione", "txtIdentificativo", "txtCollocazione", "txtContenuto"}.Select(Function(n) Controllo(Of TextBox)(f, n).Text).ToArray()
                                      Controllo(Of Button)(f, "btnOk").PerformClick()
                                  End If
                              End Sub)

        Assert.Equal({"Valutazione dei rischi", "Libretto di istruzioni"}, archivio)
        ' Only the number, name and content are prefilled from the archive entry. Identifier and
        ' location stay empty.
        Assert.Equal({"2", "Libretto di istruzioni", "", "", "Libretto d'uso che elenca i rischi residui"}, precompilati)
        Assert.Equal({"Libretto di istruzioni"}, Colonna(frm.grdAllegatiFt, "ftaDenominazione"))
        ' The saved row carries the prefilled number "2" and the selected comma.
        Assert.Equal(1, Programma.Righe(documento, "SELECT * FROM FtAllegati WHERE ftaNumero = @p0 AND comCodice = @p1", "2", Comma).Rows.Count)
    End Sub

    ''' <summary>
    ''' Adding an image checks how the form reacts to a missing file and to a file picked with
    ''' Sfoglia. The image is then edited, previewed and deleted.
    ''' </summary>
    <Fact>
    Public Sub ImmagineSceltaDaSfogliaSalvataModificataVistaInAnteprimaEdEliminata()
        Dim frm As frmMain = ApriScheda("immagini")
        Dim cartella As String = Programma.CartellaTemporanea()
        ' A real 40 by 30 image is created in a temporary folder, so the preview size can be
        ' checked later.
        Dim immagine As String = Programma.Immagine(Path.Combine(cartella, "pressa.jpg"), 40, 30)
        Dim collegamento As String = Nothing
        Dim mancante As String = Nothing
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarFascicoloTecnicoImmagini, "btnNuovoFtImmagini"),
                              Sub(f)
                                  If TypeOf f Is FrmEditFtImmagini Then
                                      ' A file name that does not exist makes the link box end
                                      ' with the not-found message.
                                      Controllo(Of TextBox)(f, "txtFile").Text = "manca.jpg"
                                      mancante = Controllo(Of TextBox)(f, "txtImmagineLink").Text
                                      ' Sfoglia opens a file dialog. That dialog reaches the Else
                                      ' branch, where ScegliFile picks the created image,
                                      ' replacing the typed name.
                                      Controllo(Of Button)(f, "btnSfoglia").PerformClick()
                                      collegamento = Controllo(Of TextBox)(f, "txtImmagineLink").Text
                                      Controllo(Of TextBox)(f, "txtDidascalia").Text = "Zona stampo"
                                      Controllo(Of Button)(f, "btnOk").PerformClick()
                                  Else
                                      Programma.ScegliFile(f, immagine)
                                  End If
                              End Sub)
        Dim r = Programma.Righe(documento, "SELECT ftiFile, ftiPercorso, ftiDidascalia, ftiOrdine FROM FtImmagini")
        ' The file name and its folder are stored in separate columns. The order is 10 because the
        ' table was empty.
        Assert.Equal({"pressa.jpg", cartella, "Zona stampo", "10"}, r.Rows(0).ItemArray.Select(Function(x) CStr(x)).ToArray())
        Assert.EndsWith("File Immagine non trovato", mancante)
        ' After Sfoglia, the link box shows a label, a new line and the full path of the chosen
        ' file.
        Assert.Equal("Percorso Immagine:" & Environment.NewLine & immagine, collegamento)

        Programma.ConDialoghi(Sub() DoppioClic(frm.grdImmaginiFt, 0),
                              Sub(f)
                                  Controllo(Of TextBox)(f, "txtDidascalia").Text = "Zona stampo aperta"
                                  Controllo(Of Button)(f, "btnOk").PerformClick()
                              End Sub)
        Assert.Equal("Zona stampo aperta", Programma.Righe(documento, "SELECT ftiDidascalia FROM FtImmagini").Rows(0)(0))

        Dim anteprima As Image = Nothing
        Dim testo As String = Nothing
        ' The preview form is only read here; no button is pressed on it.
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarFascicoloTecnicoImmagini, "btnAnteprimaFtImmagini"),
                              Sub(f)
                                  anteprima = Controllo(Of Infragistics.Win.UltraWinEditors.UltraPictureBox)(f, "pbxAnteprima").Image
                                  testo = Controllo(Of TextBox)(f, "txtAnteprimaLink").Text
                              End Sub)
        ' The preview's picture has the size of the created image, so it was loaded from that
        ' file.
        Assert.Equal(New Size(40, 30), anteprima.Size)
        Assert.EndsWith("pressa.jpg", testo)

        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarFascicoloTecnicoImmagini, "btnEliminaFtImmagini"), AddressOf Si)
        Assert.Equal(0, frm.grdImmaginiFt.Rows.Count)
        Assert.Equal(0, Programma.Righe(documento, "SELECT * FROM FtImmagini").Rows.Count)
    End Sub

    ''' <summary>
    ''' Help rows are only listed. The second example row is copied with the toolbar button and the
    ''' clipboard text is checked.
    ''' </summary>
    <Fact>
    Public Sub AiutiInSolaLetturaEdEsempioCopiatoNegliAppunti()
        Dim frm As frmMain = ApriScheda("aiuti")
        Assert.Equal({"Contenuto del fascicolo per il comma"}, Colonna(frm.grdAiutiFt, "acTitolo"))

        Programma.SelezionaComma(frm, Comma, "fascicolo", "esempi")
        Assert.Equal({"Pressa: zona stampo", "Trasmissione a cinghia"}, Colonna(frm.grdEsempiFt, "esTitolo"))
        frm.grdEsempiFt.ActiveRow = frm.grdEsempiFt.Rows(1)
        ' The clipboard is set to other text first, so the check below can only pass if the copy
        ' replaced it.
        Clipboard.SetText("altro")
        Programma.Premi(frm.tbarFascicoloTecnicoEsempi, "btnCopiaFtEsempi")
        ' The example is copied in the same marker-separated format as Copia tutto: one marker
        ' line before each of its three fields.
        Assert.Equal(String.Join(Environment.NewLine, {Marcatore, "Trascinamento nella trasmissione a cinghia.", Marcatore, "Schermo fisso avvitato.", Marcatore, "Disegno carter n. 12."}), Clipboard.GetText())
    End Sub

#End Region

#Region " Mistakes the edit forms check "

    ''' <summary>
    ''' A non-numeric order is typed in each of the three edit forms. OK must leave the form open,
    ''' show the program's message, and save nothing.
    ''' </summary>
    <Fact>
    Public Sub OrdineNonNumericoFermaOgniSchedaConIlMessaggioDelProgramma()
        Dim frm As frmMain = ApriScheda("valutazione")
        ' Each entry pairs a toolbar and a button key with the table that must stay empty.
        For Each prova In {New With {.Barra = frm.tbarFascicoloTecnicoValutazione, .Tag = "btnNuovoFtValutazione", .Tabella = "FtValutazione"},
                           New With {.Barra = frm.tbarFascicoloTecnicoAllegati, .Tag = "btnNuovoFtAllegati", .Tabella = "FtAllegati"},
                           New With {.Barra = frm.tbarFascicoloTecnicoImmagini, .Tag = "btnNuovoFtImmagini", .Tabella = "FtImmagini"}}
            Dim apertaDopo As Boolean
            Dim visti = Programma.ConDialoghi(Sub() Programma.Premi(prova.Barra, prova.Tag),
                                              Sub(f)
                                                  ' Message boxes are skipped here, but their text is
                                                  ' still collected in visti and checked below.
                                                  If f.GetType().Name = "MessageBoxForm" Then Return
                                                  Controllo(Of TextBox)(f, "txtOrdine").Text = "dieci"
                                                  Controllo(Of Button)(f, "btnOk").PerformClick()
                                                  ' The form is read right after OK. It must still be
                                                  ' visible, because the validation message stops it
                                                  ' from closing.
                                                  apertaDopo = f.Visible
                                              End Sub)
            Assert.True(apertaDopo, prova.Tag)
            Assert.Contains(visti, Function(t) t.EndsWith("Valore non valido per il campo Ordine"))
            Assert.Equal(0, Programma.Righe(documento, "SELECT * FROM " & prova.Tabella).Rows.Count)
        Next
    End Sub

    ''' <summary>
    ''' The clipboard holds copied data when the form opens and other text when the paste is
    ''' clicked. The paste must refuse and fill nothing.
    ''' </summary>
    <Fact>
    Public Sub IncollaTuttoQuandoGliAppuntiNonHannoPiuDatiDelFascicolo()
        Dim frm As frmMain = ApriScheda("valutazione")
        ' Text starting with the marker line is treated as copied data, which enables the paste
        ' button when the form opens.
        Clipboard.SetText(Marcatore & Environment.NewLine & "copiato prima")
        Dim abilitato As Boolean
        Dim testo As String = Nothing
        Dim visti = Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarFascicoloTecnicoValutazione, "btnNuovoFtValutazione"),
                                          Sub(f)
                                              If f.GetType().Name = "MessageBoxForm" Then Return
                                              ' The button state is read before the clipboard
                                              ' changes, so it reflects what the form found when
                                              ' it opened.
                                              abilitato = Controllo(Of Button)(f, "btnIncollaTutto").Enabled
                                              ' The clipboard is replaced after the form has
                                              ' opened, so the paste itself must check the
                                              ' clipboard again when clicked.
                                              Clipboard.SetText("testo copiato da un altro programma")
                                              Controllo(Of Button)(f, "btnIncollaTutto").PerformClick()
                                              testo = Controllo(Of TextBox)(f, "txtConformita").Text
                                          End Sub)
        Assert.True(abilitato)
        Assert.Contains(visti, Function(t) t.EndsWith("Non è possibile completare l'operazione"))
        Assert.Equal("", testo)
    End Sub

#End Region

#Region " Rules "

    ''' <summary>
    ''' Rows are added straight to the in-memory dataset, and the three edit forms are built
    ''' directly. Each form must propose 10 above its own table's highest order, or 10 when the
    ''' table is empty.
    ''' </summary>
    <Fact>
    Public Sub OrdinePropostoSegueIlMassimoDiOgniTabella()
        Dim frm As frmMain = ApriScheda("valutazione")
        Dim ds = ClassMain.dlSalvataggio.dsSalvataggio
        ' Orders 35 and 7 are added out of sequence, so the proposal must use the maximum (35
        ' gives 45), not the last value.
        ds.FtValutazione.AddFtValutazioneRow(Comma, "", "", "", 35)
        ds.FtValutazione.AddFtValutazioneRow(Comma, "", "", "", 7)
        ds.FtAllegati.AddFtAllegatiRow(Comma, "", "", "", "", "", 12)
        ' The three ids are set to -1 before the forms are built, so none of them opens on an
        ' existing row.
        ClassMain.AppStato.ftvId = -1
        ClassMain.AppStato.ftaId = -1
        ClassMain.AppStato.ftiId = -1
        Dim proposti As New List(Of String)
        ' Show raises the form's Load, which fills txtOrdine. Using disposes each form after its
        ' value is read.
        For Each scheda As Form In {New FrmEditFtValutazione(), New FrmEditFtAllegati(), New FrmEditFtImmagini()}
            Using scheda
                scheda.Show()
                proposti.Add(Controllo(Of TextBox)(scheda, "txtOrdine").Text)
            End Using
        Next
        ' FtValutazione has a maximum of 35, giving 45. FtAllegati has 12, giving 22. FtImmagini
        ' has no rows, giving 10.
        Assert.Equal({"45", "22", "10"}, proposti)
    End Sub

    <Fact>
    Public Sub ScorporaFilePercorsoSuUnPercorsoDiWindowsESenzaCartella()
        ' Parts 0 to 3 are the file name, the name without its last extension, the folder and the
        ' last extension with its dot. For "foto.tar.gz" only ".gz" counts as the extension.
        Assert.Equal({"foto.tar.gz", "foto.tar", "C:\dir", ".gz"}, {0, 1, 2, 3}.Select(Function(t) ClassMain.ScorporaFilePercorso("C:\dir\foto.tar.gz", t)).ToArray())
        ' With no folder in the path, even part 0, the file name, comes back empty.
        Assert.Equal("", ClassMain.ScorporaFilePercorso("foto.jpg", 0))
    End Sub

#End Region

#Region " Helpers "

    ''' <summary>A new document, the comma selected in the tree and the "fascicolo" tab on the given inner tab.</summary>
    Private Function ApriScheda(ByVal scheda As String) As frmMain
        ' Each call starts the program and creates a new document, replacing the path kept in
        ' documento.
        Dim frm As frmMain = Programma.Avvia()
        documento = Programma.NuovoDocumento(frm)
        Programma.SelezionaComma(frm, Comma, "fascicolo", scheda)
        Return frm
    End Function

    ''' <summary>A double click on a grid row as the mouse makes it: the row becomes active and DoubleClickRow follows.</summary>
    Private Shared Sub DoppioClic(ByVal griglia As UltraGrid, ByVal riga As Integer)
        ' The UltraGrid keeps a DataGridView in its private _dgv field, read here by reflection.
        Dim dgv = CType(GetType(UltraGrid).GetField("_dgv", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(griglia), DataGridView)
        ' This finds the on-screen rectangle of the row's first visible cell. For a row that is
        ' not displayed the rectangle is empty, and the click below would land at 2,2.
        Dim cella = dgv.GetCellDisplayRectangle(dgv.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index, riga, False)
        ' The grid's private double-click handler is called with two left clicks two pixels inside
        ' that cell, as a real mouse double click would send it.
        GetType(UltraGrid).GetMethod("Dgv_MouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(griglia, {dgv, New MouseEventArgs(MouseButtons.Left, 2, cella.X + 2, cella.Y + 2, 0)})
        ' Pending messages are processed so whatever the double click starts runs before the
        ' caller goes on.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' This returns the given cell's value for every row in grid order, converted with CStr.
    ''' </summary>
    Private Shared Function Colonna(ByVal griglia As UltraGrid, ByVal chiave As String) As String()
        Return Enumerable.Range(0, griglia.Rows.Count).Select(Function(i) CStr(griglia.Rows(i).Cells(chiave).Value)).ToArray()
    End Function

#End Region

End Class
