Imports System.Drawing
Imports System.Reflection
Imports Microsoft.Win32
Imports Infragistics.Win.UltraWinGrid

''' <summary>Management lists, preferences, registration, help and information (jobs §8, §10, §11, §16).</summary>
Public Class GestioneTests

    ''' <summary>
    ''' Message the edit windows show when the order box holds something that is not a number; the
    ''' first New of each list must show it exactly once.
    ''' </summary>
    Private Const OrdineNonValido As String = "Valore non valido per il campo Ordine"

    ' ---- Management lists ----

    ''' <summary>New (with a wrong order first), a second New proposing max + IncrOrdine, Edit and Delete in
    ''' each list opened from its menu; the rows land in the document.</summary>
    <Theory>
    <InlineData("mnuGestioneZone", "Zone", "GestioneZone", "gzOrdine", "gzDescrizione", "txtDescrizione")>
    <InlineData("mnuModelli", "Modelli", "Modelli", "moOrdine", "moDescrizione", "txtDescrizione")>
    <InlineData("mnuMisRischi", "MisRischi", "MisRischio", "mrOrdine", "mrTipologia", "txtTipologia")>
    <InlineData("mnuFasiVita", "FasiVita", "FasiVita", "fvOrdine", "fvDescrizione", "txtDescrizione")>
    <InlineData("mnuOperazioni", "Operazioni", "Operazioni", "opOrdine", "opDescrizione", "txtDescrizione")>
    <InlineData("mnuPittogrammi", "Pitt", "Pittogrammi", "ptOrdine", "ptDescrizione", "txtDescrizione")>
    Public Sub ListaNuovoModificaEliminaScriveNelDocumento(ByVal menu As String, ByVal nome As String, ByVal tabella As String, ByVal colOrdine As String, ByVal colTesto As String, ByVal campoTesto As String)
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim proposti As New List(Of String)
        ' Builds the answer for the edit window. For "Prima" it first tries the word "dieci" in
        ' the order box and presses Ok, so the rejection message is raised. It then puts back the
        ' proposed order before saving.
        Dim compila = Function(testo As String) As Action(Of Form)
                          Return Sub(edit)
                                     ' Read before anything is typed, so each entry is the order
                                     ' the window proposed. The entries arrive in call order:
                                     ' first New, second New, Edit.
                                     proposti.Add(Controllo(Of Control)(edit, "txtOrdine").Text)
                                     ' Kept so the proposal can be restored after the rejected
                                     ' attempt; without it the second Ok would save "dieci".
                                     Dim giusto As String = Controllo(Of Control)(edit, "txtOrdine").Text
                                     If testo = "Prima" Then
                                         Controllo(Of Control)(edit, "txtOrdine").Text = "dieci"
                                         ' The message box this press raises is a MessageBoxForm,
                                         ' so NellaLista answers it with Yes. Its text ends up in
                                         ' the list returned for the first New.
                                         Controllo(Of Button)(edit, "btnOk").PerformClick()
                                         Controllo(Of Control)(edit, "txtOrdine").Text = giusto
                                     End If
                                     Controllo(Of Control)(edit, campoTesto).Text = testo
                                     Controllo(Of Button)(edit, "btnOk").PerformClick()
                                 End Sub
                      End Function

        ' Every window text seen during the first New; only this call's list is checked for the
        ' invalid-order message.
        Dim primo = NellaLista(frm, menu, "btnNuovo" & nome, compila("Prima"))
        ' On the second New the window proposes the highest order plus IncrOrdine: 10 + 10 = 20
        ' with the default increment of 10.
        NellaLista(frm, menu, "btnNuovo" & nome, compila("Seconda"))
        ' Row 0 is the first entry, so the edit window proposes its stored order, 10, and only the
        ' text changes.
        NellaLista(frm, menu, "btnModifica" & nome, compila("Cambiata"), 0)
        ' No answer is given, so NellaLista answers Yes to every window after the list, including
        ' the delete confirmation. Row 1 is the second entry, order 20.
        Dim conferma = NellaLista(frm, menu, "btnElimina" & nome, Nothing, 1)

        ' Worked sequence: 10 on the empty list, 20 = 10 + IncrOrdine, then 10 again for the row
        ' being edited.
        Assert.Equal({"10", "20", "10"}, proposti)
        Assert.Single(primo, Function(t) t.Contains(OrdineNonValido))
        Assert.Contains(conferma, Function(t) t.Contains("Eliminare l'elemento selezionato?"))
        ' After the delete one row remains, so the query returns a single value. The || operator
        ' joins order and text into "10|Cambiata".
        Assert.Equal("10|Cambiata", Leggi(documento, "SELECT " & colOrdine & " || '|' || " & colTesto & " FROM " & tabella))
    End Sub

    ''' <summary>A new entry whose first save fails in the document is saved, once, when Ok is pressed again.</summary>
    <Theory>
    <InlineData("mnuModelli", "Modelli", "Modelli")>
    <InlineData("mnuMisRischi", "MisRischi", "MisRischio")>
    <InlineData("mnuFasiVita", "FasiVita", "FasiVita")>
    <InlineData("mnuOperazioni", "Operazioni", "Operazioni")>
    <InlineData("mnuPittogrammi", "Pitt", "Pittogrammi")>
    Public Sub NuovoSalvatoUnaVoltaDopoUnSalvataggioFallito(ByVal menu As String, ByVal nome As String, ByVal tabella As String)
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        ' The table has no rows when New is pressed, so a second stored row would show up as a
        ' count of 2.
        Dim visti = NellaLista(frm, menu, "btnNuovo" & nome,
                               Sub(edit)
                                   ' The trigger aborts every insert into the table with its own
                                   ' message. This makes the first save fail inside the document
                                   ' rather than in the window.
                                   Esegui(documento, "CREATE TRIGGER blocca BEFORE INSERT ON " & tabella & " BEGIN SELECT RAISE(ABORT, 'documento non scrivibile'); END")
                                   Controllo(Of Button)(edit, "btnOk").PerformClick()
                                   ' Dropped before the second press so that insert can succeed;
                                   ' the failure and the retry happen in the same edit window.
                                   Esegui(documento, "DROP TRIGGER blocca")
                                   Controllo(Of Button)(edit, "btnOk").PerformClick()
                               End Sub)

        ' Exactly one window mentions an exception, so the failure is reported once and the retry
        ' raises nothing.
        Assert.Single(visti, Function(t) t.Contains("Exception"))
        Assert.Contains(visti, Function(t) t.Contains("documento non scrivibile"))
        ' One row proves the second Ok saved once and the failed attempt left nothing behind. The
        ' count comes back as a Long, hence 1L.
        Assert.Equal(1L, Valore(documento, "SELECT count(*) FROM " & tabella))
    End Sub

    <Fact>
    Public Sub ImmagineDelleZoneSalvataEMostrataNellAnteprima()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        ' Writes a 40 by 30 image in a temporary folder and returns its path; the width is checked
        ' later on the preview.
        Dim immagine As String = Programma.Immagine(Path.Combine(Programma.CartellaTemporanea(), "zone.png"), 40, 30)
        Dim anteprima As Image = Nothing

        ' tbbZoneImm sits on tbarZone and opens FrmEditImmZona instead of a row editor.
        NellaLista(frm, "mnuGestioneZone", "tbbZoneImm",
                   Sub(edit)
                       CType(edit, FrmEditImmZona).txtImmagineZona.Text = immagine
                       CType(edit, FrmEditImmZona).btnOk.PerformClick()
                   End Sub)
        ' The zone list is opened a second time, so the preview has to load the image from what
        ' was saved.
        Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuGestioneZone"),
                              Sub(lista)
                                  Dim zone = CType(lista, FrmZone)
                                  zone.utcZone.Tabs("tabAnteprimaZone").Selected = True
                                  ' Lets the tab change be processed before the picture box is
                                  ' read; without it the image may not be set yet.
                                  Application.DoEvents()
                                  anteprima = zone.pbxAnteprima.Image
                              End Sub)

        ' The path is stored in the Copertine row whose copCodice is "copertina", passed as
        ' parameter @p0.
        Assert.Equal(immagine, Leggi(documento, "SELECT immZoneFile FROM Copertine WHERE copCodice = @p0", "copertina"))
        Assert.NotNull(anteprima)
        ' A width of 40 matches the image written above, not some other picture.
        Assert.Equal(40, anteprima.Width)
    End Sub

    <Fact>
    Public Sub ImmagineDelleZoneRestaSeLaSceltaDelFileEAnnullata()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim immagine As String = Programma.Immagine(Path.Combine(Programma.CartellaTemporanea(), "zone.png"), 40, 30)

        ' Only the image window is handled. Any other window, such as the one Sfoglia opens, is
        ' passed to this answer and left alone, so the choice of a file is not completed.
        NellaLista(frm, "mnuGestioneZone", "tbbZoneImm",
                   Sub(f)
                       If TypeOf f Is FrmEditImmZona Then
                           CType(f, FrmEditImmZona).txtImmagineZona.Text = immagine
                           CType(f, FrmEditImmZona).btnSfoglia.PerformClick()
                           ' Ok is pressed after Sfoglia, so the path typed before it must survive
                           ' the abandoned choice.
                           CType(f, FrmEditImmZona).btnOk.PerformClick()
                       End If
                   End Sub)

        Assert.Equal(immagine, Leggi(documento, "SELECT immZoneFile FROM Copertine WHERE copCodice = @p0", "copertina"))
    End Sub

    <Fact>
    Public Sub AnteprimaDelPittogrammaMostraLaSuaImmagine()
        Dim frm As frmMain = Programma.Avvia()
        Programma.NuovoDocumento(frm)
        Dim immagine As String = Programma.Immagine(Path.Combine(Programma.CartellaTemporanea(), "pitt.png"), 24, 24)
        ' Creates the one pictogram, with an image, that the preview below opens from row 0.
        NellaLista(frm, "mnuPittogrammi", "btnNuovoPitt",
                   Sub(edit)
                       CType(edit, FrmPittogrammi).txtImmagine.Text = immagine
                       CType(edit, FrmPittogrammi).btnOk.PerformClick()
                   End Sub)
        Dim mostrata As Image = Nothing

        ' Row 0 is activated before btnAnteprimaPitt is pressed, and the preview window's picture
        ' box is read while it is open.
        NellaLista(frm, "mnuPittogrammi", "btnAnteprimaPitt", Sub(f) mostrata = CType(f, FrmAnteprimaImmagini).pbxAnteprima.Image, 0)

        Assert.NotNull(mostrata)
        Assert.Equal(24, mostrata.Width)
    End Sub

    ' ---- Preferences ----

    <Fact>
    Public Sub PreferenzeOkScriveNelRegistroApplicaSubitoERileggeAlProssimoAvvio()
        ' Everything here writes the registry, so it runs inside ConRegistroIntatto, which puts
        ' the keys back afterwards.
        ConRegistroIntatto(
            Sub()
                Dim frm As frmMain = Programma.Avvia()
                Dim carattere As New Font(FontFamily.GenericSerif, 13.0F)
                Dim colore As Color = Color.FromArgb(255, 200, 30, 40)
                Dim messaggi As New List(Of String)

                messaggi.AddRange(Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuPreferenze"), Rispondi(Of FrmPreferenze)(
                    Sub(pref)
                        ' A word in the increment box must be rejected with a message before the
                        ' valid value is accepted.
                        pref.txtIncremento.Text = "cinque"
                        pref.btnOk.PerformClick()
                        pref.txtIncremento.Text = "5"
                        pref.chkRidimensionaFinestre.Checked = True
                        ' The font and colour are set in the window's private fields, as its
                        ' dialogs would, so no dialog has to be driven.
                        ImpostaCampo(pref, "lFont", carattere)
                        ImpostaCampo(pref, "lColorAR", colore)
                        pref.btnOk.PerformClick()
                    End Sub)))

                Assert.Contains(messaggi, Function(t) t.Contains("Incremento di default Ordine non è valido"))
                ' The grid font and tab colour are checked on the main window already open,
                ' proving Ok applies them at once.
                Assert.Equal(carattere.Name, frm.grdCriticitaAr.Font.Name)
                Assert.Equal(13.0F, frm.grdCriticitaAr.Font.Size)
                Assert.Equal(colore.ToArgb(), frm.utcMain.Tabs("analisi").Appearance.BackColor.ToArgb())
                ' Values are stored in the registry as strings, so the check box becomes "1".
                Assert.Equal("5", ClassMain.GetHKCUKey("IncrOrdine"))
                Assert.Equal("1", ClassMain.GetHKCUKey("FormAutoSize"))
                Assert.Equal(carattere.Name, ClassMain.GetHKCUKey("FontName"))

                ' Resets the in-memory preferences to their defaults first. The values read back
                ' below can then only have come from the registry.
                Programma.Chiama("SetDefaultPreferenze")
                ClassMain.CaricaPreferenzeUtente()
                Assert.Equal(5, ClassMain.AppPreferenze.incrOrdine)
                Assert.Equal(1, ClassMain.AppPreferenze.formAutoSize)
                Assert.Equal(carattere.Name, ClassMain.CreaFontdaPreferenze().Name)
                Assert.Equal(colore.ToArgb(), ClassMain.CreaColoredaPreferenzeAR().ToArgb())
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetDellePreferenzeRipristinaIDefault()
        ConRegistroIntatto(
            Sub()
                Dim frm As frmMain = Programma.Avvia()
                ' Both the registry and memory hold 7, so the reset has to change both.
                ClassMain.SetHKCUKey("IncrOrdine", "7")
                ClassMain.AppPreferenze.incrOrdine = 7

                Dim visti As New List(Of String)
                ' The reset handler is called directly with its button as sender. Its confirmation
                ' box is answered Yes by Rispondi.
                visti.AddRange(Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuPreferenze"), Rispondi(Of FrmPreferenze)(
                    Sub(pref) Programma.ChiamaSu(pref, "btnReset_Click", pref.btnReset, EventArgs.Empty))))

                Assert.Contains(visti, Function(t) t.Contains("sostituirà tutti i dati inseriti in precedenza con i valori di default"))

                ' 10 is the default increment, the same one the lists use to propose orders.
                Assert.Equal(10, ClassMain.AppPreferenze.incrOrdine)
                ' An empty string means the key is no longer in the registry; the same holds for
                ' the recent-document and registration keys checked below.
                Assert.Equal("", ClassMain.GetHKCUKey("IncrOrdine"))
            End Sub)
    End Sub

    <Fact>
    Public Sub EliminaElencoDocumentiRecentiSvuotaLaLista()
        ConRegistroIntatto(
            Sub()
                Dim frm As frmMain = Programma.Avvia()
                ' Two recent-document entries are written straight to the registry so there is
                ' something to remove.
                ClassMain.SetHKCUKey("drFile1", "/tmp/a.vf5")
                ClassMain.SetHKCUKey("drFile2", "/tmp/b.vf5")

                Dim visti As New List(Of String)
                visti.AddRange(Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuPreferenze"), Rispondi(Of FrmPreferenze)(
                    Sub(pref) pref.btnEliminaElencoDocumentiRecenti.PerformClick())))

                Assert.Contains(visti, Function(t) t.Contains("Eliminare l'elenco dei Documenti Recenti?"))
                Assert.Equal("", ClassMain.GetHKCUKey("drFile1"))
                Assert.Equal("", ClassMain.GetHKCUKey("drFile2"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AssociazioneVf5CreataERimossa()
        ConRegistroIntatto(
            Sub()
                Dim frm As frmMain = Programma.Avvia()
                Dim comando As String = Nothing
                Dim tipo As String = Nothing
                Dim dopo As RegistryKey = Nothing
                Dim visti As New List(Of String)

                visti.AddRange(Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuPreferenze"), Rispondi(Of FrmPreferenze)(
                    Sub(pref)
                        ' The create and remove handlers are called directly. The registry is read
                        ' between the two calls, while the association exists.
                        Programma.ChiamaSu(pref, "btnCreaAssociazioneVF4_Click", pref.btnCreaAssociazioneVF4, EventArgs.Empty)
                        ' The ?. operator turns a missing key into Nothing instead of an
                        ' exception.
                        tipo = CStr(Registry.ClassesRoot.OpenSubKey(".vf5")?.GetValue(""))
                        comando = CStr(Registry.ClassesRoot.OpenSubKey("vf5 File\shell\open\command")?.GetValue(""))
                        Programma.ChiamaSu(pref, "btnRimuoviAssociazioneVF4_Click", pref.btnRimuoviAssociazioneVF4, EventArgs.Empty)
                        ' Read after removal; Nothing means the .vf5 key was deleted, not just
                        ' emptied.
                        dopo = Registry.ClassesRoot.OpenSubKey(".vf5")
                    End Sub)))

                Assert.Contains(visti, Function(t) t.Contains("Creazione associazione file vf5 completata"))
                Assert.Contains(visti, Function(t) t.Contains("Rimozione associazione file vf5 completata"))
                Assert.Equal("vf5 File", tipo)
                ' The open command is the program's own path in quotes followed by "%1" in quotes.
                ' The shell puts the path of the opened file in place of %1.
                Assert.Equal("""" & GetType(ClassMain).Assembly.Location & """ ""%1""", comando)
                Assert.Null(dopo)
            End Sub)
    End Sub

    ' ---- Registration ----

    <Fact>
    Public Sub RegistrazioneMostraDemoERifiutaUnCodiceInventato()
        ConRegistroIntatto(
            Sub()
                Dim frm As frmMain = Programma.Avvia()
                Dim stato As String = ""
                Dim visti As New List(Of String)

                visti.AddRange(Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuRegistrazione"), Rispondi(Of FrmRegistrazione)(
                    Sub(reg)
                        ' Read before anything is typed, so it shows the status of an unregistered
                        ' copy.
                        stato = reg.txtStatoRegistrazione.Text
                        reg.txtUtente.Text = "Mario Rossi"
                        ' All eight code boxes get the same made-up text; the code must be
                        ' refused.
                        For Each casella In {reg.txtCodice1, reg.txtCodice2, reg.txtCodice3, reg.txtCodice4, reg.txtCodice5, reg.txtCodice6, reg.txtCodice7, reg.txtCodice8}
                            casella.Text = "A1B2C"
                        Next
                        reg.btnOk.PerformClick()
                    End Sub)))

                Assert.Equal("Demo", stato)
                Assert.Contains(visti, Function(t) t.Contains("I dati di registrazione non sono validi per questa versione del software."))
                ' A refused code must write neither the serial nor the user to the registry, and
                ' the mode stays Demo.
                Assert.Equal("", ClassMain.GetHKCUKey("RegSerial"))
                Assert.Equal("", ClassMain.GetHKCUKey("RegUser"))
                Assert.Equal("Demo", ClassMain.AppRegistrazione.regModalita)
            End Sub)
    End Sub

    ' ---- Help, documentation, information ----

    <Fact>
    Public Sub AiutoEProgrammiEsterniDellePreferenze()
        Dim frm As frmMain = Programma.Avvia()
        Programma.ConPreferenze(
            Sub()
                Dim aiuto = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuAiuto"))
                ' With external programs disabled, the button must only show a message.
                ClassMain.AppPreferenze.abilitaProgrammaEsterno = 0
                Dim nonAbilitato = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "btnProgrammaEsterno"))
                ClassMain.AppPreferenze.abilitaProgrammaEsterno = 1
                ' Enabled, but pointing at a file that does not exist in the temporary folder, so
                ' a different message is expected.
                ClassMain.AppPreferenze.abilitaProgrammaEsternoApp = Path.Combine(Programma.CartellaTemporanea(), "guida.exe")
                Dim assente = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "btnProgrammaEsterno"))

                Assert.Contains(aiuto, Function(t) t.Contains("Aiuto non disponibile"))
                Assert.Contains(nonAbilitato, Function(t) t.Contains("non è stato abilitato nelle preferenze"))
                Assert.Contains(assente, Function(t) t.Contains("non è abilitata alla visualizzazionee della guida"))

                ' A script named in the preferences is started with the parameters set there.
                Dim cartella As String = Programma.CartellaTemporanea()
                Dim uscita As String = Path.Combine(cartella, "parametri.txt")
                ' The script path contains a space, so the launch has to cope with a path that is
                ' not a single word. The parameter it receives is expected to end up in the output
                ' file.
                Dim script As String = Programma.Script(Path.Combine(cartella, "programma esterno.sh"), uscita)
                ClassMain.AppPreferenze.abilitaProgrammaEsternoApp = script
                ClassMain.AppPreferenze.abilitaProgrammaEsternoPar = "guida-MI"
                ClassMain.AppPreferenze.abilitaNorme = 1
                ' The standards button uses the same script with its own parameter, so both
                ' launches write to one file.
                ClassMain.AppPreferenze.abilitaNormeApp = script
                ClassMain.AppPreferenze.abilitaNormePar = "EN-12100"

                ' No window may appear when the program starts correctly.
                Assert.Empty(Programma.ConDialoghi(Sub() Programma.Clicca(frm, "btnProgrammaEsterno")))
                Assert.Empty(Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarNorme, "btnCollegamentoNormeNorme")))
                ' Waits for two lines. Sorting puts "guida-MI" before "EN-12100" whatever order
                ' the two launches finished in.
                Assert.Equal({"guida-MI", "EN-12100"}, Programma.Attendi(uscita, 2).OrderByDescending(Function(l) l).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub IBottoniDocMostranoIDocumentiDellIndice()
        Dim frm As frmMain = Programma.Avvia()

        ' Tool buttons btndoc01 to btndoc20 mirror the entries of the documentation index read at
        ' start-up.
        Dim primo = frm.UltraToolbarsManagerMain.Tools("btndoc01")
        Assert.True(primo.SharedProps.Visible)
        Assert.Equal("Guida rapida", primo.SharedProps.Caption)
        Assert.False(frm.UltraToolbarsManagerMain.Tools("btndoc02").SharedProps.Visible)
        Dim voce As ClassMain.StrDocumentazioni = ClassMain.Documentazioni(1)
        ' The stored path uses backslashes. Replacing them with the platform separator lets the
        ' comparison work on any system.
        Assert.Equal(Path.Combine(ClassMain.AppDefault.pathApp, "DirDoc", "guida.pdf"), voce.docFile.Replace("\", Path.DirectorySeparatorChar))
        Assert.True(File.Exists(voce.docFile))
    End Sub

    <Fact>
    Public Sub CaricaDocumentazioneTieneSoloLeVociConTitoloEFileEsistente()
        ' Started once so AppDefault is loaded and the real documentation folder can be saved and
        ' restored in Finally.
        Programma.Avvia()
        Dim cartella As String = ClassMain.AppDefault.pathDocumentazione
        Try
            Dim prova As String = Programma.CartellaTemporanea()
            ' Only a.pdf and c.pdf exist. The manca.pdf entry points at a missing file, entry 05
            ' has no title, entry 21 is beyond the 20 buttons, and entry 07 has two titles.
            File.WriteAllText(Path.Combine(prova, "a.pdf"), "%PDF")
            File.WriteAllText(Path.Combine(prova, "c.pdf"), "%PDF")
            ' The index is a Windows text file: its lines end with CR LF.
            File.WriteAllText(Path.Combine(prova, "dsvfdocs.dvf"), String.Join(vbCrLf, {
                "File03=a.pdf", "Tito03=Manuale A",
                "File04=manca.pdf", "Tito04=Non c'è",
                "File05=c.pdf",
                "File21=c.pdf", "Tito21=Fuori",
                "File07=c.pdf", "Tito07=Primo", "Tito07=Secondo"}))
            ClassMain.AppDefault.pathDocumentazione = prova
            ' Started again so the index is read from the temporary folder.
            Dim frm As frmMain = Programma.Avvia()

            Dim visibili = Enumerable.Range(1, 20).Where(Function(i) frm.UltraToolbarsManagerMain.Tools("btndoc" & i.ToString("00")).SharedProps.Visible).ToArray()
            ' Only 03 and 07 have both a title and an existing file, so only their buttons show.
            Assert.Equal({3, 7}, visibili)
            Assert.Equal("Manuale A", frm.UltraToolbarsManagerMain.Tools("btndoc03").SharedProps.Caption)
            ' When a title appears twice the later one is kept.
            Assert.Equal("Secondo", CType(ClassMain.Documentazioni(7), ClassMain.StrDocumentazioni).docTitolo)
            ' An entry with a file but no title is not kept: its file stays empty.
            Assert.Equal("", CType(ClassMain.Documentazioni(5), ClassMain.StrDocumentazioni).docFile)
        Finally
            ClassMain.AppDefault.pathDocumentazione = cartella
        End Try
    End Sub

    <Fact>
    Public Sub InformazioniMostraVersioneLicenzaEModuliInstallati()
        Dim frm As frmMain = Programma.Avvia()
        Dim righe As New List(Of String)
        Dim moduli As New List(Of String)

        Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuInformazioniDsBranotixFast"),
            Sub(f)
                Dim info = CType(f, FrmInformazioniDSVeF)
                ' Each row is joined as "text=first subitem" so the checks can match name and
                ' value together.
                For Each voce As ListViewItem In info.lsvInformazioniDSVF.Items
                    righe.Add(voce.Text & "=" & voce.SubItems(1).Text)
                Next
                For Each voce As ListViewItem In info.lsvModuliInstallati.Items
                    moduli.Add(voce.Text & "=" & voce.SubItems(1).Text)
                Next
            End Sub)

        ' The version starts with "5.0_" followed by the product version, and may carry more text
        ' after it.
        Assert.Contains(righe, Function(r) r.StartsWith("Versione=5.0_" & Application.ProductVersion))
        Assert.Contains("Lingua=Italiano", righe)
        Assert.Contains("Licenza=Versione Demo", righe)
        ' The module in use, a blank row, then each installed module.
        Assert.Equal(5, moduli.Count)
        Assert.StartsWith("VF5-V8-", moduli(0))
        ' The module in use must also appear among the installed rows, after the blank one.
        Assert.Contains(moduli(0), moduli.Skip(2))
        Assert.Contains(moduli, Function(m) m.StartsWith("VF5-V7-"))
        Assert.Contains(moduli, Function(m) m.StartsWith("VF5-V2-"))
    End Sub

    ' ---- Rules ----

    ''' <summary>A preference whose key is missing from the registry, or holds no number, keeps its default.</summary>
    <Fact>
    Public Sub PreferenzaAssenteONonNumericaTieneIlDefault()
        ConRegistroIntatto(
            Sub()
                Programma.Avvia()
                ' One key is removed and another holds a non-number, covering both ways a stored
                ' value can be unusable.
                ClassMain.DelHKCUKey("PercorsoBackUp")
                ClassMain.SetHKCUKey("ShowTooltip", "x")
                Programma.Chiama("SetDefaultPreferenze")
                ' The default folder is remembered after the reset, so loading must leave it
                ' unchanged.
                Dim cartella As String = ClassMain.AppPreferenze.percorsoBackUp

                ClassMain.CaricaPreferenzeUtente()
                Assert.Equal(cartella, ClassMain.AppPreferenze.percorsoBackUp)
                ' 1 is the default kept when ShowTooltip holds "x".
                Assert.Equal(1, ClassMain.AppPreferenze.showTooltip)
            End Sub)
    End Sub

    <Fact>
    Public Sub LeFinestreSiAdattanoESiCentranoSullaFinestraPrincipale()
        Dim frm As frmMain = Programma.Avvia()
        frm.WindowState = FormWindowState.Normal
        ' The main window is placed at 100,50 with size 1000 by 700; the sizes and positions below
        ' are computed from these bounds.
        frm.Bounds = New Rectangle(100, 50, 1000, 700)
        Application.DoEvents()

        Programma.ConPreferenze(
            Sub()
                ClassMain.AppPreferenze.formAutoSize = 0
                ' With autosize off the first argument comes back unchanged.
                Assert.Equal(400, ClassMain.ResizeFormOrizDaPreferenze(400, 300, 0, 200))
                ClassMain.AppPreferenze.formAutoSize = 1
                ' These cases agree with: main size minus the fourth argument (1000 − 200 = 800,
                ' 700 − 200 = 500). The result is capped by the third argument when it is not zero
                ' (600) and never below the second (900, and 300 where 700 − 600 = 100).
                Assert.Equal(800, ClassMain.ResizeFormOrizDaPreferenze(400, 300, 0, 200))
                Assert.Equal(600, ClassMain.ResizeFormOrizDaPreferenze(400, 300, 600, 200))
                Assert.Equal(900, ClassMain.ResizeFormOrizDaPreferenze(400, 900, 0, 200))
                Assert.Equal(500, ClassMain.ResizeFormVertDaPreferenze(400, 300, 0, 200))
                Assert.Equal(300, ClassMain.ResizeFormVertDaPreferenze(450, 300, 0, 600))
            End Sub)

        ' Centred: 100 + (1000 − 400) / 2 = 400, and 50 + (700 − 300) / 2 = 250. When the form is
        ' not smaller than the main window (1000 wide, 900 tall), the first argument comes back.
        Assert.Equal(100 + 300, ClassMain.PosizioneFormOriz(7, 400))
        Assert.Equal(7, ClassMain.PosizioneFormOriz(7, 1000))
        Assert.Equal(50 + 200, ClassMain.PosizioneFormVert(7, 300))
        Assert.Equal(7, ClassMain.PosizioneFormVert(7, 900))
    End Sub

    ''' <summary>The risk measure keeps the folder of the file chosen with Sfoglia, on either kind of path.</summary>
    <Theory>
    <InlineData("/home/utente/misure/scheda.pdf", "/home/utente/misure")>
    <InlineData("C:\doc\scheda.pdf", "C:\doc")>
    <InlineData("scheda.pdf", "")>
    Public Sub LaMisuraDiRischioTieneLaCartellaDelFileScelto(ByVal scelto As String, ByVal cartella As String)
        ' Argument 2 asks for the folder part. Both slash styles are split, and a bare file name
        ' gives an empty folder.
        Assert.Equal(cartella, FrmMisRischio.ScorporaFilePercorso(scelto, 2))
    End Sub

    ' ---- helpers ----

    ''' <summary>Opens a list from the main menu, optionally activates one of its grid rows, presses a tool
    ''' bar button there and hands the edit window it opens to the answer; question boxes get Yes. Returns
    ''' the texts of every window seen. The list's tool bar and grid are named "tbar" and "grd" followed by
    ''' the menu's name without "mnu" and "Gestione" (mnuGestioneZone: tbarZone, grdZone).</summary>
    Private Shared Function NellaLista(ByVal frm As frmMain, ByVal menu As String, ByVal tag As String, ByVal risposta As Action(Of Form), Optional ByVal riga As Integer = -1) As List(Of String)
        ' The list's name is the menu's without its prefix. For example, mnuPittogrammi gives
        ' Pittogrammi, so the tool bar is tbarPittogrammi even though the buttons use "Pitt".
        Dim elenco As String = menu.Replace("mnuGestione", "").Replace("mnu", "")
        ' Remembers the first window, the list itself; every later window is a dialog opened from
        ' it.
        Dim lista As Form = Nothing
        Return Programma.ConDialoghi(Sub() Programma.Clicca(frm, menu),
                        Sub(f)
                            If lista Is Nothing Then
                                lista = f
                                ' The row is activated before the button is pressed, so Edit and
                                ' Delete act on that row; -1 leaves the grid untouched for New.
                                If riga >= 0 Then
                                    Dim griglia = Controllo(Of UltraGrid)(f, "grd" & elenco)
                                    griglia.ActiveRow = griglia.Rows(riga)
                                End If
                                Programma.Premi(Controllo(Of ToolBar)(f, "tbar" & elenco), tag)
                            ElseIf f.GetType().Name = "MessageBoxForm" OrElse risposta Is Nothing Then
                                Programma.Si(f)
                            Else
                                risposta(f)
                            End If
                        End Sub)
    End Function

    ''' <summary>The answer for a window of type T; a question box on the way gets Yes.</summary>
    Private Shared Function Rispondi(Of T As Form)(ByVal azione As Action(Of T)) As Action(Of Form)
        Return Sub(f)
                   ' Windows of other types, such as confirmations, get Yes so the wanted window
                   ' can be reached.
                   If TypeOf f Is T Then
                       azione(CType(f, T))
                   Else
                       Programma.Si(f)
                   End If
               End Sub
    End Function

    ''' <summary>Sets a form's private field, as its font or colour dialog would.</summary>
    Private Shared Sub ImpostaCampo(ByVal oggetto As Object, ByVal nome As String, ByVal valore As Object)
        ' Only private instance fields are looked up.
        oggetto.GetType().GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(oggetto, valore)
    End Sub

    ''' <summary>Runs an action that writes the program's registry keys (its HKCU and HKLM nodes, the .vf5
    ''' association) and puts them back as they were, then reloads the preferences from them.</summary>
    Private Shared Sub ConRegistroIntatto(ByVal azione As Action)
        ' The program's HKCU and HKLM nodes share one path under SOFTWARE.
        Dim nodo As String = "SOFTWARE\" & ClassMain.AppPreImpostazioni.registroNodoAzienda
        Dim chiavi = {Tuple.Create(Registry.CurrentUser, nodo), Tuple.Create(Registry.LocalMachine, nodo),
                      Tuple.Create(Registry.ClassesRoot, ".vf5"), Tuple.Create(Registry.ClassesRoot, "vf5 File")}
        ' The snapshots are taken before the action; a key that did not exist is recorded as
        ' Nothing.
        Dim foto = chiavi.Select(Function(c) Fotografa(c.Item1, c.Item2)).ToList()
        Try
            azione()
        Finally
            For i As Integer = 0 To chiavi.Length - 1
                ' Each tree is deleted first, so keys the action created disappear. False keeps a
                ' missing key from raising an error.
                chiavi(i).Item1.DeleteSubKeyTree(chiavi(i).Item2, False)
                If foto(i) IsNot Nothing Then
                    For Each v In foto(i)
                        ' An empty relative path stands for the snapshotted key itself. Entries
                        ' with no value name only recreate the key, so empty keys come back too.
                        Using k = chiavi(i).Item1.CreateSubKey(If(v.Item1 = "", chiavi(i).Item2, chiavi(i).Item2 & "\" & v.Item1))
                            ' The value kind is restored along with the value. A value name of ""
                            ' is the key's default value, distinct from the Nothing marker.
                            If v.Item2 IsNot Nothing Then k.SetValue(v.Item2, v.Item3, v.Item4)
                        End Using
                    Next
                End If
            Next
            ' Memory is reloaded from the restored registry so later code does not keep the
            ' action's preferences.
            Programma.Chiama("SetDefaultPreferenze")
            ClassMain.CaricaPreferenzeUtente()
        End Try
    End Sub

    ''' <summary>Every key (value name Nothing) and value under a key, or Nothing when it is absent.</summary>
    Private Shared Function Fotografa(ByVal radice As RegistryKey, ByVal percorso As String) As List(Of Tuple(Of String, String, Object, RegistryValueKind))
        ' The key is opened read-only and disposed on return.
        Using k = radice.OpenSubKey(percorso)
            If k Is Nothing Then Return Nothing
            Dim elenco As New List(Of Tuple(Of String, String, Object, RegistryValueKind))
            Aggiungi(k, "", elenco)
            Return elenco
        End Using
    End Function

    ''' <summary>
    ''' Walks the tree depth-first. Each key adds itself before its values and children, so
    ''' restoring creates parents before anything under them.
    ''' </summary>
    Private Shared Sub Aggiungi(ByVal k As RegistryKey, ByVal relativo As String, ByVal elenco As List(Of Tuple(Of String, String, Object, RegistryValueKind)))
        ' Marker entry with no value name, so a key without values is still recorded.
        elenco.Add(Tuple.Create(relativo, CStr(Nothing), CObj(Nothing), RegistryValueKind.Unknown))
        For Each nome In k.GetValueNames()
            elenco.Add(Tuple.Create(relativo, nome, k.GetValue(nome), k.GetValueKind(nome)))
        Next
        For Each figlio In k.GetSubKeyNames()
            Using c = k.OpenSubKey(figlio)
                ' Child paths are built with backslashes relative to the snapshot's root.
                Aggiungi(c, If(relativo = "", figlio, relativo & "\" & figlio), elenco)
            End Using
        Next
    End Sub

End Class
