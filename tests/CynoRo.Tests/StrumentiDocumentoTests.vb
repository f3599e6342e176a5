Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>The document tools (cover, header, revisions, normative framework, attached documents,
''' to-do list, notes) and the archives of norms, directives and dispositions.</summary>
Public Class StrumentiDocumentoTests

    ' ---- the jobs, from the main window ----

    <Fact>
    Public Sub CopertinaConImmagineSalvataEMostrataDopoRiapertura()
        ' Programma.Avvia returns the main form, and NuovoDocumento returns the value that Valore,
        ' Esegui and Apri use below to reach that same document, so each check reads what was
        ' stored and not what the form still shows.
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim logo As String = Programma.Immagine(Path.Combine(Programma.CartellaTemporanea(), "logo.jpg"), 40, 30)
        ' Captured inside the callback while the dialog is still open, because once OK closes it
        ' the preview box can no longer be read.
        Dim anteprima As Drawing.Image = Nothing
        ' ConDialoghi runs the first action and passes each window it opens to the callback, then
        ' returns a list of strings for those windows that later asserts search for message texts.
        Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuCopertina"),
            Sub(f)
                ' The cover editor and the file chooser opened by its Browse button both reach
                ' this callback, so the branch decides by type; message boxes are let through
                ' untouched.
                If TypeOf f Is FrmEditCopertina Then
                    Dim c = CType(f, FrmEditCopertina)
                    c.txtTitolo.Text = "Pressa 300"
                    c.txtSocieta.Text = "Officine Rossi"
                    ' Browse opens the file chooser, which the ElseIf branch fills with the logo
                    ' path; the name and folder fields are set from that choice before OK.
                    c.btnSfoglia.PerformClick()
                    c.utcEditCopertina.Tabs("tabAnteprima").Selected = True
                    anteprima = c.pbxAnteprima.Image
                    c.btnOk.PerformClick()
                ElseIf f.GetType().Name <> "MessageBoxForm" Then
                    Programma.ScegliFile(f, logo)
                End If
            End Sub)
        Assert.NotNull(anteprima)
        ' The four cover fields are joined with "|" in SQL so that one string compares the whole
        ' row, found by the fixed key copCodice = "copertina".
        Assert.Equal("Pressa 300|Officine Rossi|logo.jpg|" & Path.GetDirectoryName(logo),
                     Programma.Valore(documento, "SELECT copTitolo || '|' || copAzienda || '|' || copFile || '|' || copPercorso FROM Copertine WHERE copCodice = @p0", "copertina"))

        ' Reopening reloads the document from storage, so the editor opened next shows reloaded
        ' values and not the ones typed before the save.
        Programma.Apri(frm, documento)
        Dim riletti As String = ""
        Programma.ConDialoghi(Sub() Programma.Clicca(frm, "btnCopertina"),
            Sub(f)
                Dim c = CType(f, FrmEditCopertina)
                riletti = c.txtTitolo.Text & "|" & c.txtFile.Text & "|" & c.txtImmagineLink.Text
            End Sub)
        Assert.Equal("Pressa 300|logo.jpg|Percorso Immagine:" & Environment.NewLine & logo, riletti)
    End Sub

    <Fact>
    Public Sub IntestazioneSalvataEMostrataDopoRiapertura()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        ' The header editor is the only window expected here, so the callback casts without a type
        ' check; any other window would make the cast throw.
        Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuIntestazione"),
            Sub(f)
                Dim i = CType(f, FrmEditIntestazione)
                i.txtSocieta.Text = "Officine Rossi"
                i.txtDocumentoNumero.Text = "FT-01"
                i.txtData.Text = "01/02/2024"
                i.txtRevisioneNumero.Text = "2"
                i.btnOk.PerformClick()
            End Sub)
        ' The date is compared as the exact text typed ("01/02/2024"), so it is stored as that
        ' string and not reformatted.
        Assert.Equal("Officine Rossi|FT-01|01/02/2024|2", Programma.Valore(documento, "SELECT intAzienda || '|' || intDocumentoNumero || '|' || intData || '|' || intRevisioneNumero FROM Intestazioni"))

        Programma.Apri(frm, documento)
        Dim riletti As String = ""
        Programma.ConDialoghi(Sub() Programma.Clicca(frm, "btnIntestazione"),
            Sub(f) riletti = CType(f, FrmEditIntestazione).txtDocumentoNumero.Text)
        Assert.Equal("FT-01", riletti)
    End Sub

    <Fact>
    Public Sub IntestazioneSalvataDopoUnSalvataggioFallito()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        ' The callback only acts on the header editor; the error window shown by the failed save
        ' is just recorded in visti.
        Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuIntestazione"),
            Sub(f)
                If TypeOf f Is FrmEditIntestazione Then
                    Dim i = CType(f, FrmEditIntestazione)
                    i.txtSocieta.Text = "Officine Rossi"
                    ' The trigger makes any insert into Intestazioni abort with the message
                    ' 'documento non scrivibile', so the first OK is certain to fail inside
                    ' SQLite.
                    Programma.Esegui(documento, "CREATE TRIGGER blocca BEFORE INSERT ON Intestazioni BEGIN SELECT RAISE(ABORT, 'documento non scrivibile'); END")
                    ' The first OK must fail and still leave the editor open and its text intact,
                    ' or the second OK below would have nothing to save.
                    i.btnOk.PerformClick()
                    ' With the trigger gone, the second OK runs against a writable document and
                    ' saves the same text.
                    Programma.Esegui(documento, "DROP TRIGGER blocca")
                    i.btnOk.PerformClick()
                End If
            End Sub)
        ' Exactly one window mentions an exception, so the failure is reported once and the retry
        ' raises nothing.
        Assert.Single(visti, Function(t) t.Contains("Exception"))
        Assert.Contains(visti, Function(t) t.Contains("documento non scrivibile"))
        ' group_concat would return "Officine Rossi,Officine Rossi" if both attempts had written a
        ' row, so this proves only the retry saved one.
        Assert.Equal("Officine Rossi", Programma.Valore(documento, "SELECT group_concat(intAzienda) FROM Intestazioni"))
    End Sub

    <Fact>
    Public Sub TabellaRevisioniNuovaModificaElimina()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        ' Counts edit dialogs in the order they open: two from New, then the third from Modifica.
        Dim numero As Integer = 0
        Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuTabellaRevisioni"),
            Sub(f)
                If TypeOf f Is FrmTabellaRevisioni Then
                    Dim lista = CType(f, FrmTabellaRevisioni)
                    ' Each New opens the edit form, handled by the ElseIf branch before the next
                    ' toolbar press runs.
                    Programma.Premi(lista.tbarTabellaRevisioni, "btnNuovoTabellaRevisioni")
                    Programma.Premi(lista.tbarTabellaRevisioni, "btnNuovoTabellaRevisioni")
                    Programma.Premi(lista.tbarTabellaRevisioni, "btnModificaTabellaRevisioni")
                    ' The first grid row is made active so Elimina removes the row that was not
                    ' edited.
                    lista.grdTabellaRevisioni.ActiveRow = lista.grdTabellaRevisioni.Rows(0)
                    Programma.Premi(lista.tbarTabellaRevisioni, "btnEliminaTabellaRevisioni")
                ElseIf TypeOf f Is FrmEditTabellaRevisioni Then
                    Dim e = CType(f, FrmEditTabellaRevisioni)
                    numero += 1
                    ' The proposed order is copied into the number, so each row shows which dialog
                    ' wrote it: "R3 20" is the third dialog on the row with order 20.
                    e.txtNumero.Text = "R" & numero & " " & e.txtOrdine.Text
                    e.btnOk.PerformClick()
                Else
                    ' Any window that is neither the list nor the editor is the delete
                    ' confirmation, answered Yes so the delete goes ahead.
                    Programma.Si(f)
                End If
            End Sub)
        Assert.Contains(visti, Function(t) t.Contains("Eliminare l'elemento selezionato?"))
        ' One row left: the deleted first row is gone, and the edited row keeps order 20 with the
        ' number written by the third dialog.
        Assert.Equal("R3 20|20", Programma.Valore(documento, "SELECT group_concat(revNumero || '|' || revOrdine) FROM Revisioni"))
    End Sub

    <Fact>
    Public Sub QuadroNormativoNormeDirettiveDisposizioniNuovaModificaElimina()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuQuadroNormativo"),
            Sub(f)
                If TypeOf f Is FrmQuadroNormativo Then
                    Dim q = CType(f, FrmQuadroNormativo)
                    For Each parte In {"QuadroNormativo", "QuadroDirettive", "QuadroDisposizioni"}
                        ' The three sections differ only by the suffix of their control names, so
                        ' the toolbar and grid are read by name through reflection, with both
                        ' public and non-public flags.
                        Dim barra = CType(q.GetType().GetProperty("tbar" & parte, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(q), ToolBar)
                        Dim griglia = CType(q.GetType().GetProperty("grd" & parte, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(q), Infragistics.Win.UltraWinGrid.UltraGrid)
                        ' Two New presses per section give two rows; the edit then hits the active
                        ' row and the first row is deleted, as in the revisions test.
                        Programma.Premi(barra, "btnNuovo" & parte)
                        Programma.Premi(barra, "btnNuovo" & parte)
                        Programma.Premi(barra, "btnModifica" & parte)
                        griglia.ActiveRow = griglia.Rows(0)
                        Programma.Premi(barra, "btnElimina" & parte)
                    Next
                ElseIf f.GetType().Name = "MessageBoxForm" Then
                    Programma.Si(f)
                Else
                    ' The three edit forms are different types, so their fields are found by
                    ' control name and not through typed members.
                    Dim riferimento = Controllo(Of TextBox)(f, "txtRiferimento")
                    Dim ordine = Controllo(Of TextBox)(f, "txtOrdine")
                    ' The caption "Nuovo" marks a new row, which gets "Rif " and its proposed
                    ' order; an edit appends " mod", so the survivor reads "Rif 20 mod".
                    riferimento.Text = If(f.Text = "Nuovo", "Rif " & ordine.Text, riferimento.Text & " mod")
                    Controllo(Of Button)(f, "btnOk").PerformClick()
                End If
            End Sub)
        ' One confirmation per section, three in all, shows each section's delete asks before
        ' removing.
        Assert.Equal(3, visti.Where(Function(t) t.Contains("Eliminare l'elemento selezionato?")).Count())
        Assert.Equal("20|Rif 20 mod", Programma.Valore(documento, "SELECT group_concat(norOrdine || '|' || norRiferimento) FROM Norme"))
        Assert.Equal("20|Rif 20 mod", Programma.Valore(documento, "SELECT group_concat(dirOrdine || '|' || dirRiferimento) FROM Direttive"))
        Assert.Equal("20|Rif 20 mod", Programma.Valore(documento, "SELECT group_concat(disOrdine || '|' || disRiferimento) FROM Disposizioni"))
    End Sub

    <Fact>
    Public Sub DocumentiAllegatiNuovoModificaElimina()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim cartella As String = Programma.CartellaTemporanea()
        ' The attached file is created for real, so the path written in the form names an existing
        ' file.
        File.WriteAllText(Path.Combine(cartella, "manuale.txt"), "manuale")
        Dim link As String = ""
        Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuDocumentiAllegati"),
            Sub(f)
                If TypeOf f Is FrmDocumentiAllegati Then
                    Dim lista = CType(f, FrmDocumentiAllegati)
                    Programma.Premi(lista.tbarDocumentiAllegati, "btnNuovoDocumentoAllegato")
                    Programma.Premi(lista.tbarDocumentiAllegati, "btnNuovoDocumentoAllegato")
                    Programma.Premi(lista.tbarDocumentiAllegati, "btnModificaDocumentoAllegato")
                    lista.grdDocumentiAllegati.ActiveRow = lista.grdDocumentiAllegati.Rows(0)
                    Programma.Premi(lista.tbarDocumentiAllegati, "btnEliminaDocumentoAllegato")
                ElseIf TypeOf f Is FrmEditDocumentiAllegati Then
                    Dim e = CType(f, FrmEditDocumentiAllegati)
                    ' The caption tells a new attachment from an edit: new ones get file, folder
                    ' and a description carrying the proposed order, and the edit records the link
                    ' and adds a note.
                    If f.Text = "Nuovo" Then
                        e.txtFile.Text = "manuale.txt"
                        e.txtPercorso.Text = cartella
                        e.txtDescrizione.Text = "Manuale " & e.txtOrdine.Text
                    Else
                        ' Read during the edit, after the row was saved, so the link is rebuilt
                        ' from the stored folder and file name.
                        link = e.txtDocumentoLink.Text
                        e.txtNote.Text = "rivisto"
                    End If
                    e.btnOk.PerformClick()
                Else
                    Programma.Si(f)
                End If
            End Sub)
        ' The link is the label "Percorso Documento:", a line break and the folder joined with the
        ' file name.
        Assert.Equal("Percorso Documento:" & Environment.NewLine & Path.Combine(cartella, "manuale.txt"), link)
        ' One row remains, with order 20, its description from the new dialog and the note added
        ' by the edit.
        Assert.Equal("20|manuale.txt|Manuale 20|rivisto", Programma.Valore(documento, "SELECT group_concat(dalOrdine || '|' || dalFile || '|' || dalDescrizione || '|' || dalNote) FROM DocumentiAllegati"))
    End Sub

    <Fact>
    Public Sub ToDoNuovoModificaEliminaESvuota()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim righeDopoElimina As Object = Nothing
        Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuToDoList"),
            Sub(f)
                If TypeOf f Is FrmToDo Then
                    Dim lista = CType(f, FrmToDo)
                    For i = 1 To 3
                        Programma.Premi(lista.tbarToDo, "btnNuovoToDo")
                    Next
                    Programma.Premi(lista.tbarToDo, "btnModificaToDo")
                    lista.grdToDo.ActiveRow = lista.grdToDo.Rows(0)
                    Programma.Premi(lista.tbarToDo, "btnEliminaToDo")
                    ' The snapshot is taken between Elimina and Svuota, because Svuota then
                    ' removes every row and nothing else would show what Elimina left.
                    righeDopoElimina = Programma.Valore(documento, "SELECT group_concat(tdlOrdine || '|' || tdlDescrizione) FROM ToDo")
                    Programma.Premi(lista.tbarToDo, "btnSvuotaToDo")
                ElseIf TypeOf f Is FrmEditToDo Then
                    Dim e = CType(f, FrmEditToDo)
                    ' As in the framework test, a new row gets "Compito " with its order and an
                    ' edit appends " mod"; the edit lands on the row with order 30.
                    e.txtDescrizione.Text = If(f.Text = "Nuovo", "Compito " & e.txtOrdine.Text, e.txtDescrizione.Text & " mod")
                    e.btnOk.PerformClick()
                Else
                    ' Both the delete and the empty confirmations arrive here and are answered
                    ' Yes.
                    Programma.Si(f)
                End If
            End Sub)
        ' After the delete, the rows with orders 20 and 30 remain, so the first grid row removed
        ' was the other one.
        Assert.Equal("20|Compito 20,30|Compito 30 mod", righeDopoElimina)
        Assert.Contains(visti, Function(t) t.Contains("Svuotare la tabella?"))
        ' Compared with 0L because the SQLite count is read back as a Long; after Svuota the table
        ' holds no row.
        Assert.Equal(0L, Programma.Valore(documento, "SELECT count(*) FROM ToDo"))
    End Sub

    <Fact>
    Public Sub NoteDocumentoSalvateEMostrateDopoRiapertura()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuNoteDocumento"),
            Sub(f)
                CType(f, FrmNoteDocumento).txtNoteDocumento.Text = "Verificare il riparo"
                CType(f, FrmNoteDocumento).btnOk.PerformClick()
            End Sub)
        ' The notes go in the Variabili table under the key "NoteDocumento", not in a table of
        ' their own.
        Assert.Equal("Verificare il riparo", Programma.Valore(documento, "SELECT varValore FROM Variabili WHERE varVariabile = @p0", "NoteDocumento"))

        Programma.Apri(frm, documento)
        Dim riletto As String = ""
        ' Reopening and reading the field without OK shows the notes come back from storage.
        Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuNoteDocumento"), Sub(f) riletto = CType(f, FrmNoteDocumento).txtNoteDocumento.Text)
        Assert.Equal("Verificare il riparo", riletto)
    End Sub

    <Fact>
    Public Sub ArchiviBloccatiInDemoDaiLoroBottoni()
        Dim frm As frmMain = Programma.Avvia()
        Programma.NuovoDocumento(frm)
        ' Opened from the button instead of the menu, so this path is checked as well.
        Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "btnQuadroNormativo"),
            Sub(f)
                If TypeOf f Is FrmQuadroNormativo Then
                    Dim q = CType(f, FrmQuadroNormativo)
                    ' Each archive button, pressed on its own section's toolbar, is expected to
                    ' show the Demo message instead of an archive.
                    Programma.Premi(q.tbarQuadroNormativo, "btnArchivioQuadroNormativo")
                    Programma.Premi(q.tbarQuadroDirettive, "btnArchivioQuadroDirettive")
                    Programma.Premi(q.tbarQuadroDisposizioni, "btnArchivioQuadroDisposizioni")
                End If
            End Sub)
        ' Three Demo messages, one per archive button.
        Assert.Equal(3, visti.Where(Function(t) t.Contains("Funzione non disponibile in Versione Demo")).Count())
        ' Four windows in all, the framework form plus the three messages, so no archive form was
        ' opened by these buttons.
        Assert.Equal(4, visti.Count)
    End Sub

    ''' <summary>Each archive opened by the framework's own code behind the Demo check: the module's list,
    ''' the text filter, the preview, and "add" prefilling the edit form, whose OK saves the row.</summary>
    <Theory>
    <InlineData("ArchivioNorme", "grdArchivioNorme", 3, "13849", "UNI EN ISO 13849-1 Rev. (2016)", "SELECT norRiferimento || '|' || norTipo FROM Norme", "|B")>
    <InlineData("ArchivioDirettive", "grdArchivioDirettive", 2, "35/UE", "2014/35/UE", "SELECT dirRiferimento FROM Direttive", "")>
    <InlineData("ArchivioDisposizioni", "grdArchivioDisposizioni", 2, "81/", "D.Lgs. 81/2008", "SELECT disRiferimento FROM Disposizioni", "")>
    Public Sub ArchivioElencoFiltroAnteprimaEAggiunta(ByVal metodo As String, ByVal griglia As String, ByVal righe As Integer, ByVal filtro As String, ByVal riferimento As String, ByVal sql As String, ByVal coda As String)
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim elenco As Integer = 0, filtrate As Integer = 0
        Dim anteprima As String = "", proposto As String = ""
        Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuQuadroNormativo"),
            Sub(f)
                If TypeOf f Is FrmQuadroNormativo Then
                    ' ChiamaSu calls the named archive method on the framework form directly, so
                    ' the archive window opens without its toolbar button.
                    Programma.ChiamaSu(f, metodo)
                ElseIf f.Name.StartsWith("FrmArchivio") Then
                    Dim grd = Controllo(Of Infragistics.Win.UltraWinGrid.UltraGrid)(f, griglia)
                    Dim barra = Controllo(Of ToolBar)(f, "tbarArchivio")
                    ' Rows visible before filtering; this must equal the archive size given by the
                    ' righe parameter.
                    elenco = grd.Rows.VisibleRowCount
                    ' The filter dialog opened here is handled in the FrmFiltroNorme branch, which
                    ' applies the text before control returns to this line.
                    Programma.Premi(barra, "btnFiltro")
                    filtrate = grd.Rows.VisibleRowCount
                    Programma.Premi(barra, "btnAnteprima")
                    ' Add opens the edit form prefilled from the archive row; the Else branch
                    ' records its caption and reference and presses OK, which saves the row.
                    Controllo(Of Button)(f, "btnAggiungi").PerformClick()
                ElseIf TypeOf f Is FrmFiltroNorme Then
                    CType(f, FrmFiltroNorme).txtFiltro.Text = filtro
                    CType(f, FrmFiltroNorme).btnMostraFiltro.PerformClick()
                ElseIf TypeOf f Is FrmAnteprimaNorme Then
                    anteprima = CType(f, FrmAnteprimaNorme).rtbNormeDettaglio.Text
                Else
                    proposto = f.Text & "|" & Controllo(Of Control)(f, "txtRiferimento").Text
                    Controllo(Of Button)(f, "btnOk").PerformClick()
                End If
            End Sub)
        Assert.Equal(righe, elenco)
        Assert.Equal(1, filtrate)
        ' The preview begins with a line break and the reference; for norms the list's reference
        ' carries " Rev. (2016)", which the preview does not, so it is removed before comparing.
        Assert.StartsWith(Environment.NewLine & riferimento.Replace(" Rev. (2016)", ""), anteprima)
        Assert.Contains("Scopo:", anteprima)
        Assert.Equal("Nuovo|" & riferimento, proposto)
        ' coda is "|B" only for norms, the norTipo expected to be copied with the row; directives
        ' and dispositions check the reference alone.
        Assert.Equal(riferimento & coda, Programma.Valore(documento, sql))
    End Sub

    ' ---- the rules the jobs rest on ----

    ''' <summary>Each edit form proposes the highest order plus IncrOrdine, and refuses an order that is
    ''' not a number with the program's message, staying open and saving nothing.</summary>
    <Fact>
    Public Sub OrdinePropostoConIncrOrdineEOrdineNonNumericoRifiutato()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        ' Rows with order 30 go only into the in-memory dataset, so each edit form finds 30 as the
        ' highest order while the saved document gets none of them.
        Dim ds = ClassMain.dlSalvataggio.dsSalvataggio
        For Each tabella As DataTable In {ds.Revisioni, ds.Norme, ds.Direttive, ds.Disposizioni, ds.DocumentiAllegati, ds.ToDo}
            Dim riga = tabella.NewRow()
            ' The order column is the first one whose name ends in "Ordine", so one loop serves
            ' all six tables.
            riga(tabella.Columns.Cast(Of DataColumn)().First(Function(c) c.ColumnName.EndsWith("Ordine")).ColumnName) = 30
            tabella.Rows.Add(riga)
        Next
        ' An id of -1 opens each edit form as a new row, the case that proposes an order.
        ClassMain.AppStato.revId = -1 : ClassMain.AppStato.norId = -1 : ClassMain.AppStato.dirId = -1
        ClassMain.AppStato.disId = -1 : ClassMain.AppStato.dalId = -1 : ClassMain.AppStato.tdlId = -1
        Dim proposti As New List(Of String), aperte As New List(Of Boolean)
        Programma.ConPreferenze(
            Sub()
                ' With the highest order at 30 and an increment of 5, each form must propose 35.
                ClassMain.AppPreferenze.incrOrdine = 5
                For Each modifica As Form In New Form() {New FrmEditTabellaRevisioni(), New FrmEditQuadroNormativo(), New FrmEditQuadroDirettive(),
                                                         New FrmEditQuadroDisposizioni(), New FrmEditDocumentiAllegati(), New FrmEditToDo()}
                    Dim visti = Programma.ConDialoghi(Sub() modifica.ShowDialog(),
                        Sub(f)
                            If f Is modifica Then
                                Dim ordine = Controllo(Of Control)(f, "txtOrdine")
                                proposti.Add(ordine.Text)
                                ' A non-numeric order, which OK must refuse.
                                ordine.Text = "trenta"
                                Controllo(Of Button)(f, "btnOk").PerformClick()
                                ' Still visible after OK means the refusal kept the form open.
                                aperte.Add(f.Visible)
                            End If
                        End Sub)
                    ' Skip(1) drops the first entry, the edit form itself, so the only other
                    ' window must be the message, compared on the text after ": ".
                    Assert.Equal({"Valore non valido per il campo Ordine"}, visti.Skip(1).Select(Function(t) t.Substring(t.IndexOf(": ") + 2)))
                Next
            End Sub)
        Assert.Equal(Enumerable.Repeat("35", 6), proposti)
        Assert.Equal(Enumerable.Repeat(True, 6), aperte)
        ' Nothing reached the saved document: neither the rows put only in the dataset nor the
        ' refused edits.
        Assert.Equal(0L, Programma.Valore(documento, "SELECT (SELECT count(*) FROM Revisioni) + (SELECT count(*) FROM Norme) + (SELECT count(*) FROM ToDo)"))
    End Sub

    ''' <summary>A new norm, directive or disposition whose reference is already in the framework asks
    ''' first; No saves nothing and keeps the form open. Editing a row does not compare it with itself.</summary>
    <Fact>
    Public Sub RiferimentoGiaPresenteNelQuadroNormativoChiedeConferma()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim domande As New List(Of String)
        For Each tipo In {GetType(FrmEditQuadroNormativo), GetType(FrmEditQuadroDirettive), GetType(FrmEditQuadroDisposizioni)}
            For Each passo In {"nuovo", "doppio", "modifica"}
                ' Id 1 opens the form on the row saved by the "nuovo" step, so "modifica" edits
                ' it; -1 makes "nuovo" and "doppio" add a row.
                ClassMain.AppStato.norId = If(passo = "modifica", 1, -1)
                ClassMain.AppStato.dirId = ClassMain.AppStato.norId
                ClassMain.AppStato.disId = ClassMain.AppStato.norId
                ' A fresh form per step, created from its type, so no state carries over between
                ' steps.
                Dim modifica = CType(Activator.CreateInstance(tipo), Form)
                Dim aperta As Boolean = False
                domande.AddRange(Programma.ConDialoghi(Sub() modifica.ShowDialog(),
                    Sub(f)
                        If f Is modifica Then
                            ' Every step uses the same reference, so "doppio" collides with the
                            ' row "nuovo" saved, and "modifica" would only collide with itself.
                            Controllo(Of Control)(f, "txtRiferimento").Text = "EN 60204-1"
                            Controllo(Of Button)(f, "btnOk").PerformClick()
                            aperta = f.Visible
                        Else
                            ' Any window other than the edit form is the confirmation, answered
                            ' No.
                            f.DialogResult = DialogResult.No
                        End If
                    End Sub).Skip(1))
                ' Only the duplicate, refused with No, leaves the form open; the new row and the
                ' edit both save and close it.
                Assert.Equal(passo = "doppio", aperta)
            Next
        Next
        ' One question per type, all from the "doppio" step: "nuovo" had nothing to collide with
        ' and "modifica" skipped its own row.
        Assert.Equal({"La norma è già presente nel quadro normativo, procedere con l'operazione?",
                      "La direttiva è già presente nel quadro normativo, procedere con l'operazione?",
                      "La disposizione è già presente nel quadro normativo, procedere con l'operazione?"},
                     domande.Select(Function(t) t.Substring(t.IndexOf(": ") + 2)))
        ' Each table holds one row, so the refused duplicate saved nothing and the edit did not
        ' add a second one.
        Assert.Equal("EN 60204-1|EN 60204-1|EN 60204-1", Programma.Valore(documento, "SELECT (SELECT group_concat(norRiferimento) FROM Norme) || '|' || (SELECT group_concat(dirRiferimento) FROM Direttive) || '|' || (SELECT group_concat(disRiferimento) FROM Disposizioni)"))
    End Sub

    ''' <summary>The archive's text filter looks in the reference the grid composes (norRiferimentoCompleto,
    ''' with "Rev. (...)"), and "Mostra tutto" removes it.</summary>
    <Fact>
    Public Sub FiltroArchivioSulRiferimentoCompleto()
        Programma.Avvia()
        ' The texts are taken in order by the two filter dialogs; "*" means pressing Mostra tutto
        ' instead of filtering.
        Dim testi As New Queue(Of String)({"Rev. (2016)", "*"})
        Dim visibili As New List(Of Integer)
        Dim archivio As New FrmArchivioNorme()
        Programma.ConDialoghi(Sub() archivio.ShowDialog(),
            Sub(f)
                If f Is archivio Then
                    For i = 1 To 2
                        Programma.Premi(archivio.tbarArchivio, "btnFiltro")
                        visibili.Add(archivio.grdArchivioNorme.Rows.VisibleRowCount)
                    Next
                ElseIf TypeOf f Is FrmFiltroNorme Then
                    Dim filtro = CType(f, FrmFiltroNorme)
                    Dim testo = testi.Dequeue()
                    If testo = "*" Then
                        filtro.btnMostraTutto.PerformClick()
                    Else
                        filtro.txtFiltro.Text = testo
                        filtro.btnMostraFiltro.PerformClick()
                    End If
                End If
            End Sub)
        ' Two of the three norms carry "Rev. (2016)" in their composed reference; Mostra tutto
        ' then shows all three again.
        Assert.Equal({2, 3}, visibili)
    End Sub

    ''' <summary>With "adapt the windows" on, the norm preview takes the main window's height less 200.</summary>
    <Fact>
    Public Sub AnteprimaNormaAltaComeLaFinestraPrincipale()
        Dim frm As frmMain = Programma.Avvia()
        frm.WindowState = FormWindowState.Normal
        ' A 900-pixel-high main window; DoEvents lets the new size apply before the preview reads
        ' it.
        frm.Bounds = New Drawing.Rectangle(0, 0, 1000, 900)
        Application.DoEvents()
        Dim altezza As Integer
        Dim anteprima As New FrmAnteprimaNorme()
        Programma.ConPreferenze(
            Sub()
                ' formAutoSize = 1 turns on adapting the windows, so the preview takes 900 - 200 =
                ' 700.
                ClassMain.AppPreferenze.formAutoSize = 1
                Programma.ConDialoghi(Sub() anteprima.ShowDialog(), Sub(f) altezza = f.Height)
            End Sub)
        Assert.Equal(700, altezza)
    End Sub

End Class
