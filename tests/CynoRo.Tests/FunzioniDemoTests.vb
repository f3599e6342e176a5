Imports System.Xml

''' <summary>
''' The jobs behind the Demo check (print, distribute, convert, import previous version, recent
''' documents): their menu and tool entries show the Demo message; their own forms, opened as the
''' program opens them once past the check, do their work.
''' </summary>
Public Class FunzioniDemoTests

    ''' <summary>
    ''' Each entry is clicked with a document open. Exactly one dialog must appear, holding the Demo
    ''' message, so the job's own form never opens from these entries.
    ''' </summary>
    <Fact>
    Public Sub LeFunzioniRiservateMostranoIlMessaggioDemoDaMenuEStrumenti()
        Dim frm As frmMain = Programma.Avvia()
        Programma.NuovoDocumento(frm)
        For Each chiave As String In {"mnuDocumentiRecenti", "mnuStampa", "btnStampa", "mnuDistribuzioneDocumento", "mnuConvertiDocumento", "mnuImportaVersionePrecedente"}
            Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, chiave))

            Assert.Equal(1, visti.Count)
            Assert.Contains("Funzione non disponibile in Versione Demo", visti(0))
        Next
    End Sub

    ''' <summary>
    ''' Rows are written into several tables. The print wizard then writes one XML file per print
    ''' type, and each file must contain that type's texts.
    ''' </summary>
    <Fact>
    Public Sub StampaScriveDaiModelliDelModuloIlFileXmlDiOgniTipoConIDatiDelDocumento()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        ' The note holds <, > and &. XmlDocument.Load below fails on text that was not encoded, so
        ' this also checks the escaping.
        Esegui(documento, "INSERT INTO Revisioni (revNumero, revData, revNote, revPreparato, revVerificato, revApprovato, revOrdine) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", "R1", "01/02/2024", "Prima <emissione> & note", "Rossi", "Bianchi", "Verdi", 1)
        Esegui(documento, "INSERT INTO Norme (norRiferimento, norTitolo, norTipo, norOrdine) VALUES (@p0, @p1, @p2, @p3)", "EN ISO 12100", "Sicurezza del macchinario", "A", 1)
        Esegui(documento, "INSERT INTO FtValutazione (comCodice, ftvEC, ftvMA, ftvCO, ftvOrdine) VALUES (@p0, @p1, @p2, @p3, @p4)", "1.1.2_1", "Elemento FT", "Manuale FT", "Commento FT", 1)
        Esegui(documento, "INSERT INTO ArValutazione (comCodice, arvNC, arvCO, arvNA, arvOrdine) VALUES (@p0, @p1, @p2, @p3, @p4)", "1.1.2_1", "Non conformita AR", "Conforme AR", "NA AR", 1)
        ' A risk item and a to-do row as their edit forms write them: every column filled.
        InserisciRigaCompleta(documento, "ArCriticita", "comCodice", "1.1.2_1", "arcPericolo", "Pericolo di schiacciamento", "arcCommenti", "Commento criticita")
        InserisciRigaCompleta(documento, "ToDo", "tdlDescrizione", "Verificare le protezioni", "tdlAssegnatoA", "Neri")

        ' AR and FT include the revision note, the standard and their own evaluation row. AC and
        ' VR include the hazard, and TD includes the to-do description.
        Dim attesi As New Dictionary(Of String, String()) From {
            {"AR", {"Prima <emissione> & note", "EN ISO 12100", "Non conformita AR"}},
            {"FT", {"Prima <emissione> & note", "EN ISO 12100", "Elemento FT"}},
            {"AC", {"Pericolo di schiacciamento"}},
            {"VR", {"Pericolo di schiacciamento"}},
            {"TD", {"Verificare le protezioni"}}}
        For Each tipo As String In attesi.Keys
            ' Each print type writes its own file beside the document, named after the type code.
            Dim fileStampa As String = Path.Combine(Path.GetDirectoryName(documento), tipo & ".xml")
            Dim log As String = ""
            ' ChiamaSu calls MostraStampa on the main form by name, opening the print wizard.
            ' CompilaStampa then fills it in.
            Programma.ConDialoghi(Sub() Programma.ChiamaSu(frm, "MostraStampa"),
                                  Sub(f) log = CompilaStampa(f, tipo, fileStampa))

            ' The wizard's log is the assertion message, so a missing file shows what the wizard
            ' reported.
            Assert.True(File.Exists(fileStampa), tipo & ": " & log)
            Dim xml As New XmlDocument()
            xml.Load(fileStampa)
            For Each testo As String In attesi(tipo)
                ' InnerText joins all the document's text with entities decoded, so the raw
                ' strings can be searched directly.
                Assert.Contains(testo, xml.InnerText)
            Next
        Next
    End Sub

    ''' <summary>
    ''' One document's linked files are gathered into a _ds folder beside its copy, and the copy's
    ''' paths are rewritten. Afterwards a destination already in use is refused.
    ''' </summary>
    <Fact>
    Public Sub DistribuzioneCopiaDocumentoEFileCollegatiNellaCartellaDsERiscriveIPercorsi()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim immagini As String = Programma.CartellaTemporanea()
        Dim altre As String = Programma.CartellaTemporanea()
        ' Two different files share the name foto.png in two folders. The cover and the FT image
        ' both point to the one in immagini.
        File.WriteAllText(Path.Combine(immagini, "foto.png"), "uno")
        File.WriteAllText(Path.Combine(altre, "foto.png"), "due")
        File.WriteAllText(Path.Combine(immagini, "pitt.png"), "pitt")
        Esegui(documento, "INSERT INTO Copertine (copCodice, copAzienda, copTitolo, copFile, copPercorso, immZoneFile, testoStMisRi, testoStPittIstr) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)", "copertina", "Ditta", "Pressa", "foto.png", immagini, "", "", "")
        ' The same name from another folder is renamed; the same file named twice is copied once.
        Esegui(documento, "INSERT INTO ArImmagini (comCodice, ariDidascalia, ariFile, ariPercorso, ariOrdine) VALUES (@p0, @p1, @p2, @p3, @p4)", "1.1.2_1", "a", "foto.png", altre, 1)
        Esegui(documento, "INSERT INTO FtImmagini (comCodice, ftiDidascalia, ftiFile, ftiPercorso, ftiOrdine) VALUES (@p0, @p1, @p2, @p3, @p4)", "1.1.2_1", "b", "foto.png", immagini, 1)
        Esegui(documento, "INSERT INTO Pittogrammi (ptCodice, ptDescrizione, ptOrdine, ptLink, ptNoteUtente) VALUES (@p0, @p1, @p2, @p3, @p4)", "P1", "Pitt", 1, Path.Combine(immagini, "pitt.png"), "")
        Dim destinazione As String = Programma.CartellaTemporanea()

        ' The log is kept so a failed assertion can show why no copy was made.
        Dim log As String = Distribuisci(frm, documento, destinazione)

        Dim copia As String = Path.Combine(destinazione, "prova.vf5")
        Dim cartellaDs As String = Path.Combine(destinazione, "prova_ds")
        Assert.True(File.Exists(copia), log)
        Assert.Equal("uno", File.ReadAllText(Path.Combine(cartellaDs, "foto.png")))
        Assert.Equal("due", File.ReadAllText(Path.Combine(cartellaDs, "foto_1.png")))
        Assert.Equal("pitt", File.ReadAllText(Path.Combine(cartellaDs, "pitt.png")))
        ' Exactly three files: the shared foto.png copied once, the other renamed foto_1.png, and
        ' pitt.png.
        Assert.Equal(3, Directory.GetFiles(cartellaDs).Length)
        ' In the copy, the file name column keeps only the name and the path column is empty, so
        ' the name is taken from the _ds folder.
        Assert.Equal("foto.png|", Leggi(copia, "SELECT copFile || '|' || copPercorso FROM Copertine"))
        Assert.Equal("foto_1.png|", Leggi(copia, "SELECT ariFile || '|' || ariPercorso FROM ArImmagini"))
        Assert.Equal("foto.png|", Leggi(copia, "SELECT ftiFile || '|' || ftiPercorso FROM FtImmagini"))
        ' The pictogram's link holds a full path, so it is rewritten to the new folder instead of
        ' being emptied.
        Assert.Equal(destinazione & "\prova_ds\pitt.png", Leggi(copia, "SELECT ptLink FROM Pittogrammi"))
        ' The original keeps its paths.
        Assert.Equal(immagini, Leggi(documento, "SELECT copPercorso FROM Copertine"))

        ' A destination that already holds the document is refused and left as it is.
        File.WriteAllText(Path.Combine(cartellaDs, "foto.png"), "modificato")
        log = Distribuisci(frm, documento, destinazione)
        Assert.Contains("esiste già nella cartella di destinazione", log)
        Assert.Equal("modificato", File.ReadAllText(Path.Combine(cartellaDs, "foto.png")))
        ' So is one that holds only the _ds folder.
        File.Delete(copia)
        Assert.Contains("esiste già una cartella prova_ds", Distribuisci(frm, documento, destinazione))
        Assert.False(File.Exists(copia))
    End Sub

    ''' <summary>
    ''' An empty version-7 document gets one row in each table and is converted. Every row must
    ''' reach the new file, which then opens. Afterwards, a missing module table must be reported.
    ''' </summary>
    <Fact>
    Public Sub ConversioneRendeUnDocumentoVersione7UnDocumentoCorrenteCheSiApre()
        Dim frm As frmMain = Programma.Avvia()
        Dim cartella As String = Programma.CartellaTemporanea()
        ' A version-7 document: the empty document of the version-7 module installed beside the program.
        Dim vecchio As String = Path.Combine(cartella, "vecchio.vf4")
        ' Single requires exactly one installed module with version 7. Its empty document becomes
        ' the old file.
        File.Copy(ClassMain.Moduli.Cast(Of ClassMain.StrModuliValutativi)().Single(Function(m) m.versione = 7).percorsomodulosalvataggiovuoto, vecchio)
        InserisciRigaCompleta(vecchio, "Copertine", "copCodice", "copertina", "copTitolo", "Pressa piegatrice")
        InserisciRigaCompleta(vecchio, "Intestazioni", "intCodice", "intestazione", "intAzienda", "Officine Test")
        InserisciRigaCompleta(vecchio, "Revisioni", "revNote", "Prima emissione")
        InserisciRigaCompleta(vecchio, "Norme", "norRiferimento", "EN ISO 12100")
        InserisciRigaCompleta(vecchio, "Direttive", "dirRiferimento", "2006/42/CE")
        InserisciRigaCompleta(vecchio, "Disposizioni", "disRiferimento", "D.Lgs. 17/2010")
        InserisciRigaCompleta(vecchio, "DocumentiAllegati", "dalDescrizione", "Schema elettrico")
        InserisciRigaCompleta(vecchio, "ToDo", "tdlDescrizione", "Verificare le protezioni")
        InserisciRigaCompleta(vecchio, "ElementiCompilativi", "ecCodice", "DenImpianto", "ecValore", "Pressa 200t")
        InserisciRigaCompleta(vecchio, "FtRiepilogo", "comCodice", "1.1.2_1", "ftrRisultato", 2)
        InserisciRigaCompleta(vecchio, "FtValutazione", "comCodice", "1.1.2_1", "ftvEC", "Elemento FT")
        InserisciRigaCompleta(vecchio, "FtAllegati", "comCodice", "1.1.2_1", "ftaDenominazione", "Manuale")
        InserisciRigaCompleta(vecchio, "FtImmagini", "comCodice", "1.1.2_1", "ftiDidascalia", "Vista FT")
        InserisciRigaCompleta(vecchio, "ArRiepilogo", "comCodice", "1.1.2_1", "arrRisultato", 3)
        InserisciRigaCompleta(vecchio, "ArValutazione", "comCodice", "1.1.2_1", "arvNC", "Non conformita AR")
        InserisciRigaCompleta(vecchio, "ArImmagini", "comCodice", "1.1.2_1", "ariDidascalia", "Vista AR")
        InserisciRigaCompleta(vecchio, "ArValutazioneAssistita", "comCodice", "1.1.2_1", "araNC", "Assistita")
        InserisciRigaCompleta(vecchio, "ArCriticita", "comCodice", "1.1.2_1", "arcPericolo", "Schiacciamento")
        InserisciRigaCompleta(vecchio, "ArCriticitaTipologia", "comCodice", "1.1.2_1", "actTipo", 2)
        Dim nuovo As String = Path.Combine(cartella, "nuovo.vf5")

        Dim log As String = Converti(frm, vecchio, nuovo)

        Assert.Contains("Processo di Conversione del documento terminato.", log)
        ' No working file named after the source with _appo may be left in the folder.
        Assert.False(File.Exists(Path.Combine(cartella, "vecchio_appo.vf5")))
        ' Table by table, each row reaches the new document.
        Dim attesi As New Dictionary(Of String, String) From {
            {"copTitolo FROM Copertine", "Pressa piegatrice"}, {"intAzienda FROM Intestazioni", "Officine Test"},
            {"revNote FROM Revisioni", "Prima emissione"}, {"norRiferimento FROM Norme", "EN ISO 12100"},
            {"dirRiferimento FROM Direttive", "2006/42/CE"}, {"disRiferimento FROM Disposizioni", "D.Lgs. 17/2010"},
            {"dalDescrizione FROM DocumentiAllegati", "Schema elettrico"}, {"tdlDescrizione FROM ToDo", "Verificare le protezioni"},
            {"ecValore FROM ElementiCompilativi", "Pressa 200t"}, {"ftrRisultato FROM FtRiepilogo", "2"},
            {"ftvEC FROM FtValutazione", "Elemento FT"}, {"ftaDenominazione FROM FtAllegati", "Manuale"},
            {"ftiDidascalia FROM FtImmagini", "Vista FT"}, {"arrRisultato FROM ArRiepilogo", "3"},
            {"arvNC FROM ArValutazione", "Non conformita AR"}, {"ariDidascalia FROM ArImmagini", "Vista AR"},
            {"araNC FROM ArValutazioneAssistita", "Assistita"}, {"arcPericolo FROM ArCriticita", "Schiacciamento"},
            {"actTipo FROM ArCriticitaTipologia", "2"}}
        For Each coppia In attesi
            ' The query appears on both sides, so a failed comparison names the table and column
            ' that lost its value.
            Assert.Equal(coppia.Key & " = " & coppia.Value, coppia.Key & " = " & Leggi(nuovo, "SELECT " & coppia.Key))
        Next

        ' Opening the converted file shows no dialog, and it becomes the program's current file.
        Dim visti = Programma.ConDialoghi(Sub() Programma.Apri(frm, nuovo))
        Assert.Empty(visti)
        Assert.Equal(nuovo, ClassMain.AppStato.filesalvataggio)

        ' A new document whose module row cannot be read or written is reported, not taken for converted.
        log = SenzaDatiModulo(ClassMain.ModuloValido.percorsomodulosalvataggiovuoto, Function() Converti(frm, vecchio, Path.Combine(cartella, "rifiutato.vf5")))
        Assert.Contains("dati del modulo", log)
        ' The log must name the problem and must not claim the conversion finished.
        Assert.DoesNotContain("terminato", log)
    End Sub

    <Fact>
    Public Sub ImportazioneLeggeLeEsportazioniDellaVersionePrecedenteInUnNuovoDocumento()
        Dim frm As frmMain = Programma.Avvia()
        Dim cartella As String = Programma.CartellaTemporanea()
        ' The exports: one "page <tab> field <tab> value" line each; a line with no known page
        ' goes on the line before it. The pages and fields are those of the version-2 module's schemas.
        Dim fascicolo As String = Path.Combine(cartella, "macchina.ftx")
        File.WriteAllText(fascicolo, String.Join(vbCrLf, {
            "od110-01" & vbTab & "denominazione" & vbTab & "Pressa importata",
            "df11030-01" & vbTab & "conforme" & vbTab & "Ripari fissi",
            "df11030-01" & vbTab & "commento" & vbTab & "Prima riga",
            "seconda riga",
            "df11030-01" & vbTab & "app" & vbTab & "Applicabile",
            "al11030-01-01" & vbTab & "allden" & vbTab & "Manuale d'uso",
            "al11030-01-01" & vbTab & "allide" & vbTab & "MU-01"}))
        ' Comma 1 answered step by step (conforming, none, conforming) and commented, comma 2 not
        ' applicable by hand, a note on comma 1.
        Dim analisi As String = Path.Combine(cartella, "macchina.arx")
        File.WriteAllText(analisi, String.Join(vbCrLf, {
            "od110-01" & vbTab & "denominazione" & vbTab & "Pressa da analisi",
            "rs11300-010" & vbTab & "v1" & vbTab & "100", "000", "100",
            "rs11300-010" & vbTab & "conf-010" & vbTab & "Ripari conformi",
            "rs11300-010" & vbTab & "v2" & vbTab & "003",
            "rs11300-010" & vbTab & "v3" & vbTab & "000",
            "nv11030" & vbTab & "conforme" & vbTab & "Nota dell'utente"}))
        Dim importato As String = Path.Combine(cartella, "importato.vf5")

        Dim log As String = ""
        Programma.ConDialoghi(Sub() Programma.ChiamaSu(frm, "MostraImportaVersionePrecedente"),
                              Sub(f)
                                  Dim i As FrmImportaVersionePrecedente = CType(f, FrmImportaVersionePrecedente)
                                  i.txtFileAnalisi.Text = analisi
                                  i.txtFileFascicolo.Text = fascicolo
                                  i.txtFileSalvataggio.Text = importato
                                  i.rdbSezioneUnoDaFascicolo.Checked = True
                                  ' Four Avanti clicks reach the page with the start button. Avvia
                                  ' runs the import, and its log is read before Fine closes the
                                  ' wizard.
                                  For passo As Integer = 1 To 4
                                      i.btnAvanti.PerformClick()
                                  Next
                                  i.btnAvviaOperazione.PerformClick()
                                  log = i.txtLog.Text
                                  i.btnFine.PerformClick()
                              End Sub)

        Assert.True(File.Exists(importato), log)
        Assert.Equal("2", Leggi(importato, "SELECT max(dmVersione) FROM DatiModulo WHERE dmTipo = @p0", "MODULOSALVATAGGIO"))
        Assert.Equal("Pressa importata", Leggi(importato, "SELECT ecValore FROM ElementiCompilativi WHERE ecCodice = @p0", "DenImpianto"))
        Assert.Equal("Ripari fissi|Prima riga" & vbCrLf & "seconda riga", Leggi(importato, "SELECT ftvEC || '|' || ftvCO FROM FtValutazione WHERE comCodice = @p0", "1.1.2_1"))
        ' Result 4 is the value the summary combo shows as "Applicabile", as the summary test
        ' checks in FascicoloTecnicoTests.
        Assert.Equal("4", Leggi(importato, "SELECT ftrRisultato FROM FtRiepilogo WHERE comCodice = @p0", "1.1.2_1"))
        Assert.Equal("1|Manuale d'uso|MU-01", Leggi(importato, "SELECT ftaNumero || '|' || ftaDenominazione || '|' || ftaIdentificativo FROM FtAllegati"))
        ' group_concat returns all rows as one string, so a single comparison checks both the
        ' number of rows and their content.
        Assert.Equal("1.1.2_1|2|Ripari conformi", Leggi(importato, "SELECT group_concat(comCodice || '|' || araRisultato || '|' || araCO) FROM ArValutazioneAssistita"))
        ' Each answer is saved as the step's result it matches in the module (Sì 1, No 2): step 1
        ' (Sì 0, No 2) has none for "100", step 2 (Sì 0) is Sì for "000", step 3 (Sì 1) is Sì for "100".
        Assert.Equal("2|1,3|1", Leggi(importato, "SELECT group_concat(evId || '|' || vaeRisultato) FROM (SELECT * FROM ArVAElementi WHERE comCodice = @p0 ORDER BY evId)", "1.1.2_1"))
        Assert.Equal("1.1.2_1|Nota dell'utente", Leggi(importato, "SELECT group_concat(comCodice || '|' || arvCO) FROM ArValutazione"))
        Assert.Equal("1.1.2_2|1", Leggi(importato, "SELECT group_concat(comCodice || '|' || arrRisultato) FROM ArRiepilogo"))

        ' The imported document converts to the current version and opens with its rows.
        Dim nuovo As String = Path.Combine(cartella, "nuovo.vf5")
        Assert.Contains("Processo di Conversione del documento terminato.", Converti(frm, importato, nuovo))
        Assert.Empty(Programma.ConDialoghi(Sub() Programma.Apri(frm, nuovo)))
        Programma.SelezionaComma(frm, "1.1.2_1", "analisi", "valutazione")
        ' After conversion, the imported note is shown in the analysis evaluation grid of comma 1.
        Assert.Equal("Nota dell'utente", CStr(frm.grdValutazioneAr.Rows(0).Cells("arvCO").Value))
    End Sub

    <Fact>
    Public Sub DistribuzioneRiscriveIlPercorsoCompletoColNomeDelFileRinominato()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim immagini As String = Programma.CartellaTemporanea()
        Dim altre As String = Programma.CartellaTemporanea()
        File.WriteAllText(Path.Combine(immagini, "foto.png"), "uno")
        File.WriteAllText(Path.Combine(altre, "foto.png"), "due")
        Esegui(documento, "INSERT INTO Copertine (copCodice, copAzienda, copTitolo, copFile, copPercorso, immZoneFile, testoStMisRi, testoStPittIstr) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)", "copertina", "Ditta", "Pressa", "foto.png", immagini, "", "", "")
        Esegui(documento, "INSERT INTO Pittogrammi (ptCodice, ptDescrizione, ptOrdine, ptLink, ptNoteUtente) VALUES (@p0, @p1, @p2, @p3, @p4)", "P1", "Pitt", 1, Path.Combine(altre, "foto.png"), "")
        Dim destinazione As String = Programma.CartellaTemporanea()

        Dim log As String = Distribuisci(frm, documento, destinazione)

        Dim copia As String = Path.Combine(destinazione, "prova.vf5")
        Assert.True(File.Exists(copia), log)
        Assert.Equal("due", File.ReadAllText(Path.Combine(destinazione, "prova_ds", "foto_1.png")))
        Assert.Equal(destinazione & "\prova_ds\foto_1.png", Leggi(copia, "SELECT ptLink FROM Pittogrammi"))
    End Sub

    <Fact>
    Public Sub DistribuzioneCopiaIlPittogrammaDiUnaMisuraConUnaSolaVoce()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim immagini As String = Programma.CartellaTemporanea()
        File.WriteAllText(Path.Combine(immagini, "pitt.png"), "pitt")
        InserisciRigaCompleta(documento, "ArCriticita", "comCodice", "1.1.2_1", "arcPitt", "P1 # " & Path.Combine(immagini, "pitt.png"))
        Dim destinazione As String = Programma.CartellaTemporanea()

        Dim log As String = Distribuisci(frm, documento, destinazione)

        Dim copia As String = Path.Combine(destinazione, "prova.vf5")
        Assert.True(File.Exists(copia), log)
        Assert.Equal("pitt", File.ReadAllText(Path.Combine(destinazione, "prova_ds", "pitt.png")))
        Assert.Equal("P1 # " & destinazione & "\prova_ds\pitt.png", Leggi(copia, "SELECT arcPitt FROM ArCriticita"))
    End Sub

    ''' <summary>
    ''' An analysis file with a single answer for comma 2 must still write that comma's summary row.
    ''' A missing module table must stop the import.
    ''' </summary>
    <Fact>
    Public Sub ImportazioneScriveIlRiepilogoDelCommaNonApplicabileAMano()
        Dim frm As frmMain = Programma.Avvia()
        Dim cartella As String = Programma.CartellaTemporanea()
        ' Comma 2 is answered on one field only, marked not applicable by hand.
        Dim analisi As String = Path.Combine(cartella, "macchina.arx")
        File.WriteAllText(analisi, String.Join(vbCrLf, {
            "od110-01" & vbTab & "denominazione" & vbTab & "Pressa da analisi",
            "rs11300-010" & vbTab & "v2" & vbTab & "003",
            "nv11030" & vbTab & "conforme" & vbTab & "Nota"}))
        Dim importato As String = Path.Combine(cartella, "importato.vf5")

        Dim log As String = ImportaAnalisi(frm, analisi, importato)

        Assert.Contains("Processo di Importazione terminato.", log)
        ' The only summary row is comma 2's, with result 1.
        Assert.Equal("1.1.2_2|1", Leggi(importato, "SELECT group_concat(comCodice || '|' || arrRisultato) FROM ArRiepilogo"))

        ' A new document whose module row cannot be read or written is reported, not taken for imported.
        Dim vuoto As String = ClassMain.Moduli.Cast(Of ClassMain.StrModuliValutativi)().Single(Function(m) m.versione = 2).percorsomodulosalvataggiovuoto
        log = SenzaDatiModulo(vuoto, Function() ImportaAnalisi(frm, analisi, Path.Combine(cartella, "rifiutato.vf5")))
        Assert.Contains("dati del modulo", log)
        Assert.DoesNotContain("terminato", log)
    End Sub

    ''' <summary>Runs the import wizard as the program opens it, on an analysis export alone; returns its log.</summary>
    Private Shared Function ImportaAnalisi(ByVal frm As frmMain, ByVal analisi As String, ByVal importato As String) As String
        Dim log As String = ""
        Programma.ConDialoghi(Sub() Programma.ChiamaSu(frm, "MostraImportaVersionePrecedente"),
                              Sub(f)
                                  Dim i As FrmImportaVersionePrecedente = CType(f, FrmImportaVersionePrecedente)
                                  i.txtFileAnalisi.Text = analisi
                                  i.txtFileSalvataggio.Text = importato
                                  ' Choosing the analysis as the source of section one lets the
                                  ' fascicolo file stay empty.
                                  i.rdbSezioneUnoDaAnalsi.Checked = True
                                  For passo As Integer = 1 To 4
                                      i.btnAvanti.PerformClick()
                                  Next
                                  i.btnAvviaOperazione.PerformClick()
                                  log = i.txtLog.Text
                                  i.btnAnnulla.PerformClick()
                                  i.btnFine.PerformClick()
                              End Sub)
        Return log
    End Function

    ''' <summary>Runs a job while the given empty document has no DatiModulo table.</summary>
    Private Shared Function SenzaDatiModulo(ByVal vuoto As String, ByVal lavoro As Func(Of String)) As String
        ' The table is renamed rather than dropped, so Finally can rename it back even if the job
        ' throws. Later runs then find the empty document whole again.
        Esegui(vuoto, "ALTER TABLE DatiModulo RENAME TO DatiModuloAssente")
        Try
            Return lavoro()
        Finally
            Esegui(vuoto, "ALTER TABLE DatiModuloAssente RENAME TO DatiModulo")
        End Try
    End Function

    ''' <summary>
    ''' Two documents are opened in turn. The recent-documents form must list the last opened first,
    ''' and closing it must leave no recent document chosen.
    ''' </summary>
    <Fact>
    Public Sub DocumentiRecentiElencaIFileApertiDalRegistroPerUltimoIlPiuVecchio()
        Dim frm As frmMain = Programma.Avvia()
        Dim primo As String = Programma.NuovoDocumento(frm)
        Dim secondo As String = Path.Combine(Programma.CartellaTemporanea(), "secondo.vf5")
        ' The second document is a file copy of the first, so it opens without a new-document
        ' wizard.
        File.Copy(primo, secondo)
        Programma.Apri(frm, secondo)

        Dim elenco As New List(Of String)
        Programma.ConDialoghi(Sub() Programma.ChiamaSu(frm, "MostraDocumentiRecenti"),
                                          Sub(f)
                                              Dim r As FrmDocumentiRecenti = CType(f, FrmDocumentiRecenti)
                                              For Each voce As ListViewItem In r.lsvFiles.Items
                                                  ' Column 2 of each list entry holds the document's
                                                  ' full path.
                                                  elenco.Add(voce.SubItems(2).Text)
                                              Next
                                          End Sub)

        Assert.Equal(secondo, elenco(0))
        Assert.Equal(primo, elenco(1))
        ' The form is closed without choosing an entry, so no recent document is recorded as
        ' chosen.
        Assert.Equal("", ClassMain.AppStato.drDocumentoRecente)
    End Sub

    ''' <summary>Runs the distribution wizard as the program opens it, on a file and a folder; returns its log.</summary>
    Private Shared Function Distribuisci(ByVal frm As frmMain, ByVal documento As String, ByVal destinazione As String) As String
        Dim log As String = ""
        ' The method name is passed as it is spelled in frmMain. Three Avanti clicks reach the
        ' start page.
        Programma.ConDialoghi(Sub() Programma.ChiamaSu(frm, "MostraDistibuzioneDocumento"),
                              Sub(f)
                                  Dim d As FrmDistribuzioneDocumento = CType(f, FrmDistribuzioneDocumento)
                                  d.txtFile.Text = documento
                                  d.txtCartella.Text = destinazione
                                  For passo As Integer = 1 To 3
                                      d.btnAvanti.PerformClick()
                                  Next
                                  d.btnAvviaOperazione.PerformClick()
                                  log = d.txtLog.Text
                                  d.btnAnnulla.PerformClick()
                                  d.btnFine.PerformClick()
                              End Sub)
        Return log
    End Function

    ''' <summary>Runs the conversion wizard as the program opens it, from a file to a new one; returns its log.</summary>
    Private Shared Function Converti(ByVal frm As frmMain, ByVal origine As String, ByVal destinazione As String) As String
        Dim log As String = ""
        Programma.ConDialoghi(Sub() Programma.ChiamaSu(frm, "MostraConvertiDocumento"),
                              Sub(f)
                                  Dim c As FrmConvertiDocumento = CType(f, FrmConvertiDocumento)
                                  c.txtFileOrigine.Text = origine
                                  c.txtFileDestinazione.Text = destinazione
                                  ' The conversion wizard needs two Avanti clicks before its start
                                  ' button is reached.
                                  c.btnAvanti.PerformClick()
                                  c.btnAvanti.PerformClick()
                                  c.btnAvviaOperazione.PerformClick()
                                  log = c.txtLog.Text
                                  c.btnAnnulla.PerformClick()
                                  c.btnFine.PerformClick()
                              End Sub)
        Return log
    End Function

    <Fact>
    Public Sub CodificaXmlDeiTestiDiStampa()
        ' The program is started before any ClassMain helper is called.
        Programma.Avvia()

        ' The quotes are encoded too (the print test writes <, > and &), and a new line becomes a new paragraph.
        Assert.Equal("&quot;c&apos;</w:t></w:r></w:p><w:p><w:r><w:t>d", ClassMain.ParagrafoXML("""c'" & Environment.NewLine & "d"))
        ' The justified variant opens each new paragraph with a properties block setting
        ' justification to both.
        Assert.Equal("x</w:t></w:r></w:p><w:p><w:pPr><w:jc w:val=""both""/></w:pPr><w:r><w:t>y", ClassMain.ParagrafoXMLGiustificato("x" & Environment.NewLine & "y"))
        Assert.Equal("", ClassMain.ParagrafoXML(""))
        ' The template's fonts follow the chosen one and its line breaks go.
        Assert.Equal("<w:rFonts w:ascii=""Times New Roman""/><w:b/>", ClassMain.PuliziaImpostazioneXML("<w:rFonts w:ascii=""Arial""/>" & Environment.NewLine & "<w:b/>", "times"))
        ' A missing picture leaves the caption only and says why.
        Dim errore As String = ""
        ' When the picture file is missing, only the encoded caption is returned and the error
        ' text names the missing path.
        Assert.Equal("Foto &amp; c", ClassMain.ImmagineXML("Foto & c", "/nessuna/foto.png", 100, 100, "centrato", errore))
        Assert.Equal("/nessuna/foto.png non trovato", errore)
    End Sub

    ''' <summary>Walks the print wizard: type, the five steps, no file opened afterwards, Avvia, Fine.</summary>
    Private Shared Function CompilaStampa(ByVal f As Form, ByVal tipo As String, ByVal fileStampa As String) As String
        Dim s As FrmStampa = CType(f, FrmStampa)
        ' The radio buttons follow the same order as the type codes in the next line. A code not
        ' in that list gives index -1, and the assignment throws.
        Dim tipi As RadioButton() = {s.rdbAR, s.rdbAC, s.rdbVR, s.rdbFT, s.rdbTD}
        tipi(Array.IndexOf({"AR", "AC", "VR", "FT", "TD"}, tipo)).Checked = True
        ' Both boxes are cleared so the wizard opens neither the file nor its folder after
        ' printing.
        s.chkApriFile.Checked = False
        s.chkApriCartella.Checked = False
        s.txtFile.Text = fileStampa
        ' Four Avanti clicks reach the page with the print button.
        For passo As Integer = 1 To 4
            s.btnAvanti.PerformClick()
        Next
        s.btnAvviaStampa.PerformClick()
        Dim log As String = s.txtLog.Text
        s.btnFine.PerformClick()
        Return log
    End Function

    ''' <summary>Adds a row with the given column values and every other column filled with "" or 0.</summary>
    Private Shared Sub InserisciRigaCompleta(ByVal documento As String, ByVal tabella As String, ByVal ParamArray colonneValori() As Object)
        Dim valori As New Dictionary(Of String, Object)
        For Each dr As DataRow In Programma.Righe(documento, "PRAGMA table_info(" & tabella & ")").Rows
            ' Types starting with "INT" default to 0, every other type to "", so each remaining
            ' column gets a value.
            If CInt(dr("pk")) = 0 Then valori(CStr(dr("name"))) = If(CStr(dr("type")).StartsWith("INT"), CObj(0), CObj(""))
        Next
        ' Arguments come in name and value pairs. A name listed here replaces the default set
        ' above.
        For i As Integer = 0 To colonneValori.Length - 1 Step 2
            valori(CStr(colonneValori(i))) = colonneValori(i + 1)
        Next
        Dim nomi As List(Of String) = valori.Keys.ToList()
        ' The list of names is taken once and used for both the column list and the parameters.
        ' @p0, @p1 and so on therefore match the values in the same order.
        Esegui(documento, "INSERT INTO " & tabella & " (" & String.Join(", ", nomi) & ") VALUES (" & String.Join(", ", nomi.Select(Function(n, i) "@p" & i)) & ")", nomi.Select(Function(n) valori(n)).ToArray())
    End Sub

End Class
