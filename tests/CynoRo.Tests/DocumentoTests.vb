
''' <summary>The document file: new, open, close, start with a file, properties, inspect, exit.</summary>
Public Class DocumentoTests
    Implements IDisposable

    ''' <summary>A failed opening leaves its error behind, and the next main window's Load would show it.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit makes a new instance of the class for each test and disposes it afterwards, so
        ' this reset runs after every test here, passed or failed.
        ClassMain.ResetErrore()
    End Sub

    <Fact>
    Public Sub NuovoDalMenuCopiaIlModelloCreaLaCartellaDsEApreIlDocumento()
        Dim frm As frmMain = Programma.Avvia()
        ' The file does not exist yet; the file dialog that New opens is answered with this path,
        ' so the document is created there.
        Dim documento As String = Path.Combine(Programma.CartellaTemporanea(), "nuovo.vf5")
        Programma.ConPreferenze(Sub()
                                    ' With this preference at 1, New must also make a folder
                                    ' beside the document named after it with a _ds suffix, as
                                    ' checked below.
                                    ClassMain.AppPreferenze.creaCartellaDS = 1
                                    Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuNuovo"), Sub(f) Programma.ScegliFile(f, documento))
                                End Sub)

        ' Joining the five DatiModulo fields with pipes lets one query check type, software,
        ' language, schema and version together; the software and version match the module found
        ' at start (VF5, 8).
        Assert.Equal("MODULOSALVATAGGIO|VF5|IT|1|8", Programma.Valore(documento, "SELECT dmTipo || '|' || dmSoftware || '|' || dmLingua || '|' || dmSchema || '|' || dmVersione FROM DatiModulo"))
        ' For nuovo.vf5 the folder is nuovo_ds: the extension is dropped, _ds is appended, and it
        ' sits in the same directory as the file.
        Assert.True(Directory.Exists(Path.Combine(Path.GetDirectoryName(documento), "nuovo_ds")))
        VerificaDocumentoAperto(frm, documento)
    End Sub

    <Fact>
    Public Sub ApriDopoUnRiavvioMostraIlDocumentoEScriveIlBackup()
        ' The document is made in one start and opened after a second one, so this exercises the
        ' Open path and not the state that New leaves behind.
        Dim documento As String = Programma.NuovoDocumento(Programma.Avvia())
        Dim frm As frmMain = Programma.Avvia()
        Dim cartellaBackup As String = Path.Combine(Programma.CartellaTemporanea(), "backup")
        Programma.ConPreferenze(Sub()
                                    ClassMain.AppPreferenze.execBackup = 1
                                    ' backupTipo 1 selects the one-copy-per-day name asserted
                                    ' below; execBackup 1 makes the opening take that backup.
                                    ClassMain.AppPreferenze.backupTipo = 1
                                    ClassMain.AppPreferenze.percorsoBackUp = cartellaBackup
                                    Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuApri"), Sub(f) Programma.ScegliFile(f, documento))
                                End Sub)

        VerificaDocumentoAperto(frm, documento)
        ' NuovoDocumento names its file prova.vf5, as the title checks show, so the backup is
        ' prova.vf5_, then today's date as eight yyyyMMdd digits, then .vf4.
        Assert.True(File.Exists(Path.Combine(cartellaBackup, "prova.vf5_" & DateTime.Now.ToString("yyyyMMdd") & ".vf4")))
    End Sub

    <Fact>
    Public Sub ApriUnFileCheNonEUnDocumentoMostraLErroreDelProgramma()
        Dim frm As frmMain = Programma.Avvia()
        Dim testo As String = Path.Combine(Programma.CartellaTemporanea(), "testo.vf5")
        ' Plain text under the right extension, so the refusal comes from the file's content and
        ' not from its name.
        File.WriteAllText(testo, "non un documento")

        ' ConDialoghi returns the texts of the windows it handled, which lets the program's error
        ' message box be checked afterwards.
        Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuApri"), Sub(f) Programma.ScegliFile(f, testo))

        ' EndsWith is used because the message carries a prefix before the file path.
        Assert.Contains(visti, Function(t) t.EndsWith("il file " & testo & " non è un file valido"))
        ' After the failure no tree is loaded and Close stays disabled, so the program is left as
        ' if no document had been opened.
        Assert.Equal(0, frm.ObjTree.Nodes.Count)
        Assert.False(frm.UltraToolbarsManagerMain.Tools("mnuChiudi").SharedProps.Enabled)
    End Sub

    <Fact>
    Public Sub ChiudiSvuotaAlberoESchedeEDisabilitaGliStrumentiDelDocumento()
        Dim frm As frmMain = Programma.Avvia()
        Programma.NuovoDocumento(frm)
        ' This guard ensures there is something to clear, so the checks after Close mean
        ' something.
        Assert.True(frm.ObjTree.Nodes.Count > 0)

        Programma.Clicca(frm, "mnuChiudi")

        Assert.Equal(0, frm.ObjTree.Nodes.Count)
        ' Checking that True is absent from the tabs' Visible flags covers every tab of utcMain at
        ' once.
        Assert.DoesNotContain(True, Enumerable.Range(0, frm.utcMain.Tabs.Count).Select(Function(i) frm.utcMain.Tabs(i).Visible))
        ' With no document, the title falls back to the bare program name, without the "file - "
        ' part.
        Assert.Equal("DSBranotix&Fast 5", frm.Text)
        Assert.Equal("", frm.UltraStatusBarMain.Text)
        Assert.False(frm.UltraToolbarsManagerMain.Tools("mnuChiudi").SharedProps.Enabled)
        Assert.False(frm.UltraToolbarsManagerMain.Tools("mnuProprietaDocumento").SharedProps.Enabled)
    End Sub

    <Fact>
    Public Sub AvvioConUnArgomentoApreIlDocumentoEEsciTerminaIlProgramma()
        ' The document comes from an earlier start; AvviaMain then runs main with its path as the
        ' only argument.
        Dim documento As String = Programma.NuovoDocumento(Programma.Avvia())
        Dim titolo As String = Nothing

        ' The action runs while the window is shown, so the title is captured before Exit closes
        ' it.
        Dim uscito As Boolean = AvviaMain({documento}, Sub(frm) titolo = frm.Text)

        Assert.Equal("prova.vf5 - DSBranotix&Fast 5", titolo)
        Assert.True(uscito)
    End Sub

    <Fact>
    Public Sub AvvioDaFileManagerInDemoNonCreaIlFile()
        Dim documento As String = Path.Combine(Programma.CartellaTemporanea(), "fm.vf5")
        ' Each switch has its value glued on, with no space; in the Demo mode set at start the
        ' file must not be created.
        Dim argomenti() As String = {"-c" & documento, "-tG", "-dImpianto di prova"}
        Dim titolo As String = Nothing

        AvviaMain(argomenti, Sub(frm) titolo = frm.Text)

        ' The bare title shows that no document was opened from these arguments.
        Assert.Equal("DSBranotix&Fast 5", titolo)
        Assert.False(File.Exists(documento))
    End Sub

    <Fact>
    Public Sub ProprietaMostraLaTipologiaECambiarlaLaSalvaNelFile()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim tipologia As String = Nothing

        Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuProprietaDocumento"),
                              Sub(f)
                                  Dim proprieta = CType(f, FrmProprietaDocumento)
                                  ' The value is in the row's second column, SubItems(1); a new
                                  ' document reports Macchina.
                                  tipologia = proprieta.lsvProprietaDocumento.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Tipologia").SubItems(1).Text
                                  ' A nested ConDialoghi handles the type editor, which is opened
                                  ' from inside the still-modal properties dialog.
                                  Programma.ConDialoghi(Sub() proprieta.btnModificaTipologia.PerformClick(),
                                                        Sub(modifica)
                                                            Dim tipo = CType(modifica, FrmEditTipologiaFile)
                                                            ' Choosing Gruppo and pressing OK must write
                                                            ' straight to the file, where the choice is stored
                                                            ' as the code G in Variabili.
                                                            tipo.cboTipologia.SelectedItem = "Gruppo"
                                                            tipo.btnOk.PerformClick()
                                                        End Sub)
                              End Sub)

        Assert.Equal("Macchina", tipologia)
        Assert.Equal("G", Programma.Valore(documento, "SELECT varValore FROM Variabili WHERE varVariabile = @p0", "TipologiaFile"))
    End Sub

    <Fact>
    Public Sub InformazioniDocumentoMostraIDatiDelFileScelto()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        ' Closing first shows that the information dialog needs no open document: it reads
        ' whatever file is picked with Sfoglia.
        Programma.Clicca(frm, "mnuChiudi")
        Dim righe As New List(Of String)

        Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuInformazioniDocumento"),
                              Sub(f)
                                  Dim informazioni = CType(f, FrmInformazioniDocumento)
                                  Programma.ConDialoghi(Sub() informazioni.btnSfoglia.PerformClick(), Sub(d) Programma.ScegliFile(d, documento))
                                  ' Rows are flattened to name=value pairs so that plain Contains
                                  ' checks can test them.
                                  For Each riga As ListViewItem In informazioni.lsvInformazioniDocumento.Items
                                      righe.Add(riga.Text & "=" & riga.SubItems(1).Text)
                                  Next
                              End Sub)

        Assert.Contains("Lingua=Italiano", righe)
        Assert.Contains("Schema=1", righe)
        Assert.Contains("Versione=8", righe)
        ' These values match what the New test finds in DatiModulo: language IT, schema 1, version
        ' 8.
        Assert.Contains("Compatibilità Software=Si", righe)
    End Sub

    ' ---- The rules the opening rests on ----

    <Theory>
    <InlineData("dmLingua", "EN", 8, "le impostazioni internazionali non corrispondono")>
    <InlineData("dmSchema", 2, 9, "la versione dello schema non è compatibile")>
    <InlineData("dmVersione", 9, 0, "creato con una versione più recente")>
    <InlineData("dmVersione", 6, 0, "versione del motore di valutazione non installata")>
    Public Sub AperturaRifiutaUnDocumentoDiAltroSoftwareLinguaSchemaOVersione(ByVal campo As String, ByVal valore As Object, ByVal errore As Integer, ByVal messaggio As String)
        ' Only the state set up at start is needed; ControllerApertura is called directly, without
        ' going through a window.
        Programma.Avvia()
        Dim documento As String = Path.Combine(Programma.CartellaTemporanea(), "altro.vf5")
        ' Copying the empty save module and filling its DatiModulo gives a document that would
        ' open; one field is then altered so that it is refused.
        File.Copy(ClassMain.ModuloValido.percorsomodulosalvataggiovuoto, documento)
        ClassMain.InserisciDatiModuloSalvataggio(documento)
        ' The column name comes from the test data and is concatenated into the SQL, since a
        ' column cannot be a parameter; only the value is bound as @p0.
        Esegui(documento, "UPDATE DatiModulo SET " & campo & " = @p0", valore)
        ' The error is cleared after setup, so the number and description checked below come from
        ' ControllerApertura alone.
        ClassMain.ResetErrore()

        ' ControllerApertura takes its file from fileavvioparametronuovo, the same field a start
        ' argument fills.
        ClassMain.AppStato.fileavvioparametronuovo = documento
        ClassMain.ControllerApertura()

        ' Each case lists its own expected number; both version cases expect 0 and are told apart
        ' only by their messages.
        Assert.Equal(errore, ClassMain.AppErrore.numero)
        ' The description and messaggiofiledaaprire are joined before the search, so the check
        ' passes whichever of the two holds the text.
        Assert.Contains(messaggio, ClassMain.AppErrore.descrizione & ClassMain.messaggiofiledaaprire)
        ' A refused file leaves nothing queued to open and no current save file.
        Assert.Equal("", ClassMain.filedaaprire)
        Assert.Equal("", ClassMain.AppStato.filesalvataggio)
    End Sub

    <Fact>
    Public Sub AperturaDiUnFileMancanteDaErrore6()
        Programma.Avvia()
        ClassMain.ResetErrore()
        ' The path lies in the test folder but is never written, so the file is missing.
        ClassMain.AppStato.fileavvioparametronuovo = Path.Combine(Programma.CartellaTemporanea(), "manca.vf5")

        ClassMain.ControllerApertura()

        ' A missing file is reported as number 6, and no save file is set.
        Assert.Equal(6, ClassMain.AppErrore.numero)
        Assert.Equal("", ClassMain.AppStato.filesalvataggio)
    End Sub

    <Fact>
    Public Sub IlBackupPrendeIlNomeDelFileEUnaCopiaAlGiornoOAOgniApertura()
        Dim cartella As String = Programma.CartellaTemporanea()
        Dim documento As String = Path.Combine(cartella, "caso.vf5")
        ' Any content will do here, since the backups are checked only by their file names.
        File.WriteAllText(documento, "x")
        Programma.ConPreferenze(Sub()
                                    ClassMain.AppPreferenze.percorsoBackUp = Path.Combine(cartella, "bk")
                                    ClassMain.AppPreferenze.backupTipo = 1
                                    Assert.True(ClassMain.EseguiBackup(documento))
                                    ' A second backup on the same day with backupTipo 1 still
                                    ' returns True and leaves exactly one file under the daily
                                    ' name.
                                    Assert.True(ClassMain.EseguiBackup(documento))
                                    Assert.Equal({"caso.vf5_" & DateTime.Now.ToString("yyyyMMdd") & ".vf4"}, Directory.GetFiles(ClassMain.AppPreferenze.percorsoBackUp).Select(Function(p) Path.GetFileName(p)).ToArray())

                                    ' backupTipo 0 adds more digits after the date, giving a new
                                    ' file at each opening; the regex checks eight digits, an
                                    ' underscore and six digits, not an exact time.
                                    ClassMain.AppPreferenze.backupTipo = 0
                                    Assert.True(ClassMain.EseguiBackup(documento))
                                    Assert.Contains(Directory.GetFiles(ClassMain.AppPreferenze.percorsoBackUp), Function(p) Text.RegularExpressions.Regex.IsMatch(Path.GetFileName(p), "^caso\.vf5_\d{8}_\d{6}\.vf4$"))
                                End Sub)
    End Sub

    <Fact>
    Public Sub LaCartellaDsSiCreaAccantoAlFileSoloConLaPreferenzaENonEsistente()
        Dim cartella As String = Programma.CartellaTemporanea()
        Dim documento As String = Path.Combine(cartella, "caso.vf5")
        File.WriteAllText(documento, "x")
        Programma.ConPreferenze(Sub()
                                    ClassMain.AppPreferenze.creaCartellaDS = 0
                                    ' With the preference off, nothing is created and False is
                                    ' returned; the folder holds only the document, so it must
                                    ' have no subfolders at all.
                                    Assert.False(ClassMain.CreaCartellaDS(documento))
                                    Assert.Empty(Directory.GetDirectories(cartella))

                                    ClassMain.AppPreferenze.creaCartellaDS = 1
                                    Assert.True(ClassMain.CreaCartellaDS(documento))
                                    Assert.Equal({Path.Combine(cartella, "caso_ds")}, Directory.GetDirectories(cartella))
                                    ' A second call returns False because the folder already
                                    ' exists.
                                    Assert.False(ClassMain.CreaCartellaDS(documento))
                                End Sub)
    End Sub

    ' ---- Helpers ----

    ''' <summary>What an opened document shows: title, status bar, tree, document tools, recent list.</summary>
    Private Shared Sub VerificaDocumentoAperto(ByVal frm As frmMain, ByVal documento As String)
        Assert.Equal(Path.GetFileName(documento) & " - DSBranotix&Fast 5", frm.Text)
        Assert.Equal(documento, frm.UltraStatusBarMain.Text)
        Assert.True(frm.ObjTree.Nodes.Count > 0)
        Assert.True(frm.UltraToolbarsManagerMain.Tools("mnuChiudi").SharedProps.Enabled)
        Assert.True(frm.UltraToolbarsManagerMain.Tools("mnuProprietaDocumento").SharedProps.Enabled)
        ' The recent-files list is read from the ten values drFile1 to drFile10 through
        ' GetHKCUKey, and the document must be one of them.
        Assert.Contains(documento, Enumerable.Range(1, 10).Select(Function(i) ClassMain.GetHKCUKey("drFile" & i)))
    End Sub

    ''' <summary>Runs ClassMain.main with the arguments; once its main window shows, hands it to the
    ''' action and clicks File > Exit. Returns True when Exit closed the window (else it is closed, so main returns).</summary>
    Private Shared Function AvviaMain(ByVal argomenti() As String, ByVal azione As Action(Of frmMain)) As Boolean
        ' Cleared so the timer waits for the window that this run of main creates, not one left
        ' over from an earlier test.
        ClassMain.refMainForm = Nothing
        Dim uscito As Boolean = False
        ' The timer's Tick runs on the UI thread while main's message loop is running, so every
        ' 200 ms it can act on the window even though main blocks.
        Dim timer As New Timer()
        timer.Interval = 200
        AddHandler timer.Tick, Sub()
                                   Dim frm = ClassMain.refMainForm
                                   ' Ticks that come before the window exists or is shown do
                                   ' nothing, and the timer keeps polling.
                                   If frm Is Nothing OrElse Not frm.Visible Then Return
                                   ' Its Load pumps messages while it opens the start file: wait for its end.
                                   If New Diagnostics.StackTrace().GetFrames().Any(Function(s) s.GetMethod().Name = "frmMain_Load") Then Return
                                   ' The timer is stopped before the action, so messages pumped by
                                   ' the action or by Exit cannot start another tick.
                                   timer.Stop()
                                   azione(frm)
                                   ' As Programma.Clicca without its DoEvents, which would take the quit message of Application.Exit.
                                   Programma.ChiamaSu(frm, "UltraToolbarsManagerMain_ToolClick", frm.UltraToolbarsManagerMain, New Infragistics.Win.UltraWinToolbars.ToolClickEventArgs(frm.UltraToolbarsManagerMain.Tools("mnuEsci")))
                                   ' Exit disposes the window when it really quits the program,
                                   ' and IsDisposed records whether that happened.
                                   uscito = frm.IsDisposed
                                   If Not uscito Then frm.Close()
                               End Sub
        Programma.ConDialoghi(Sub()
                                  timer.Start()
                                  ' The arguments are wrapped in an Object array whose single
                                  ' element is the string array that main takes.
                                  Programma.Chiama("main", New Object() {argomenti})
                              End Sub)
        ' This is reached only after main has returned.
        timer.Dispose()
        Return uscito
    End Function

End Class
