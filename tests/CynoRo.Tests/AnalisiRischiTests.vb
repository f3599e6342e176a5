Imports Infragistics.Win.UltraWinGrid

''' <summary>The risk analysis tabs of a comma: summary, guided assessment, evaluation rows, comments, images, aids, risk items.</summary>
Public Class AnalisiRischiTests

    Private Const Comma As String = "1.1.2_1"

    ''' <summary>
    ''' The path of the document that ApriScheda creates. Programma.Righe queries it, and the images
    ''' test puts its folder beside it, so each test must call ApriScheda before using it.
    ''' </summary>
    Private documento As String

    ''' <summary>A new document, the comma selected in the tree and the "analisi" tab on the given inner tab.</summary>
    Private Function ApriScheda(ByVal scheda As String) As frmMain
        ' The program is started and a document created before the comma is selected, so the
        ' selection acts on the new document.
        Dim frm As frmMain = Programma.Avvia()
        documento = Programma.NuovoDocumento(frm)
        Programma.SelezionaComma(frm, Comma, "analisi", scheda)
        Return frm
    End Function

    Private Shared Sub Clic(ByVal f As Control, ByVal nome As String)
        Controllo(Of Button)(f, nome).PerformClick()
        ' DoEvents lets the messages queued by the click run before the caller reads the form
        ' again.
        Application.DoEvents()
    End Sub

    ''' <summary>A click on a dialog's button that opens windows of its own: they are answered as ConDialoghi answers them.</summary>
    Private Shared Function ClicAperto(ByVal f As Control, ByVal nome As String, Optional ByVal risposta As Action(Of Form) = Nothing) As List(Of String)
        Return Programma.ConDialoghi(Sub() Clic(f, nome), risposta)
    End Function

    ''' <summary>As ClicAperto, on a button of a dialog's tab page: the tab is selected first, as a user does.</summary>
    Private Shared Function ClicSuScheda(ByVal f As Form, ByVal nome As String, ByVal risposta As Action(Of Form)) As List(Of String)
        ' The loop climbs from the button to its UltraTabPageControl. If the button is on no tab
        ' page, the parent chain runs out and pagina.Parent on Nothing throws
        ' NullReferenceException.
        Dim pagina As Control = Controllo(Of Button)(f, nome)
        While Not TypeOf pagina Is Infragistics.Win.UltraWinTabControl.UltraTabPageControl
            pagina = pagina.Parent
        End While
        Dim schede = CType(pagina.Parent, Infragistics.Win.UltraWinTabControl.UltraTabControl)
        For i As Integer = 0 To schede.Tabs.Count - 1
            ' Only the tab whose page is the one found gets selected; the others are left as they
            ' are.
            If schede.Tabs(i).TabPage Is pagina Then schede.Tabs(i).Selected = True
        Next
        Application.DoEvents()
        Return ClicAperto(f, nome, risposta)
    End Function

    ' ---------------------------------------------------------------- Summary

    <Fact>
    Public Sub RiepilogoStatoRisultatoForzatoEdEsclusioneSalvatiEMostrati()
        Dim frm As frmMain = ApriScheda("riepilogo")
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiRiepilogo, "btnModificaArRiepilogo"),
                              Sub(f)
                                  ' Combos are set by value. Stato 2 is shown as "Da Completare"
                                  ' and Risultato 3 as "Non Conforme", which the list and the
                                  ' ArRiepilogo row checked below both confirm.
                                  Controllo(Of UltraCombo)(f, "cboStato").Value = 2
                                  Controllo(Of CheckBox)(f, "chkForzaRisultato").Checked = True
                                  Controllo(Of UltraCombo)(f, "cboRisultato").Value = 3
                                  Controllo(Of CheckBox)(f, "chkEscludiCommentiValutazioneAssistita").Checked = True
                                  Clic(f, "btnOk")
                              End Sub)

        ' Each list line becomes text|ImageIndex, and the comparison is in order, so both the
        ' wording and the icon of every line are checked.
        Dim voci = frm.lsvRiepilogoAr.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.ImageIndex).ToArray()
        Assert.Equal({"Stato: Da Completare|2", "Risultato: Non Conforme|5", "Tipo Valutazione: Utente|6",
                      "Commenti Valutazione Assistita esclusi dalla stampa|6", "|6", "Valutazione Assistita|8", "Stato: Non Eseguita|6"}, voci)
        Dim r = Programma.Righe(documento, "SELECT arrStato, arrRisultato, arrForzatura, arrEsclusioneVA FROM ArRiepilogo WHERE comCodice = @p0", Comma)
        ' Each value goes through CLng, so the check holds whether a column comes back as Int32 or
        ' Int64. Both ticked boxes are stored as 1.
        Assert.Equal({2L, 3L, 1L, 1L}, r.Rows(0).ItemArray.Select(Function(v) CLng(v)).ToArray())
    End Sub

    ' ---------------------------------------------------------------- Guided assessment

    ''' <summary>Runs the guided assessment from its button; each step is answered by the given action on the wizard.</summary>
    Private Shared Function Assistita(ByVal frm As frmMain, ByVal passi As Action(Of Form)) As List(Of String)
        ' Every window the wizard opens is answered by passi. The strings returned are the ones
        ' the tests search for messages.
        Return Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiRiepilogo, "btnValutazioneAssistitaArRiepilogo"), passi)
    End Function

    ''' <summary>Ticks the answers (rmId) of the multiple element in row "elemento" of the wizard's grid.</summary>
    Private Shared Sub Spunta(ByVal f As Form, ByVal elemento As Integer, ByVal ParamArray risposte() As Integer)
        Dim elementi = Controllo(Of UltraGrid)(f, "grdElementiMultipli")
        For i As Integer = 0 To elementi.Rows.Count - 1
            ' Only row elemento stays selected, so the refresh called next works on that element's
            ' answers.
            elementi.Rows(i).Selected = (i = elemento)
        Next
        Programma.ChiamaSu(f, "AggiornaGrigliaRisposteMultiple")
        Dim grd = Controllo(Of UltraGrid)(f, "grdRisposteMultiple")
        For i As Integer = 0 To grd.Rows.Count - 1
            ' Listed answers are only ever set to True and nothing is unticked. A second Spunta on
            ' the same element therefore adds ticks to the first.
            If risposte.Contains(CInt(grd.Rows(i).Cells("rmId").Value)) Then grd.Rows(i).Cells("varStato").Value = True
        Next
    End Sub

    <Fact>
    Public Sub ValutazioneAssistitaPercorsoCompletoSalvaSequenzaRisposteERisultato()
        Dim frm As frmMain = ApriScheda("riepilogo")
        Dim domande As New List(Of String)
        Assistita(frm, Sub(f)
                           Dim tab = Controllo(Of Infragistics.Win.UltraWinTabControl.UltraTabControl)(f, "utcValutazioneAssistita")
                           ' Step 1, yes/no: yes leads to step 2.
                           domande.Add(tab.Tabs("singola").Text)
                           Controllo(Of CheckBox)(f, "chkSi").Checked = True
                           Clic(f, "btnAvanti")
                           ' Step 2, multiple answers: "1" is an accepted set of the first element.
                           domande.Add(tab.Tabs("multipla").Text & If(tab.Tabs("multipla").Visible, " M", ""))
                           Spunta(f, 0, 1)
                           Clic(f, "btnAvanti")
                           ' Step 3, then back to step 2 and forward again: the sequence keeps one record per step.
                           domande.Add(tab.Tabs("singola").Text)
                           Clic(f, "btnIndietro")
                           ' After btnIndietro the text is read again without the visibility mark,
                           ' giving the fourth entry "Domanda 2".
                           domande.Add(tab.Tabs("multipla").Text)
                           Clic(f, "btnAvanti")
                           Controllo(Of CheckBox)(f, "chkSi").Checked = True
                           Clic(f, "btnAvanti")
                       End Sub)

        Assert.Equal({"Domanda 1", "Domanda 2 M", "Domanda 3", "Domanda 2"}, domande)
        Dim va = Programma.Righe(documento, "SELECT araStato, araRisultato, araCO, araNC FROM ArValutazioneAssistita WHERE comCodice = @p0", Comma)
        ' araStato 1 and araRisultato 2 are the values the summary shows as "Stato: Eseguita" and
        ' "Risultato: Conforme", checked at the end of this test.
        Assert.Equal(1L, CLng(va.Rows(0)("araStato")))
        Assert.Equal(2L, CLng(va.Rows(0)("araRisultato")))
        Assert.Contains("-Schermi fissi", CStr(va.Rows(0)("araCO")))
        Assert.Contains("Gli utilizzatori risultano informati dei rischi residui.", CStr(va.Rows(0)("araCO")))
        Assert.Equal("", CStr(va.Rows(0)("araNC")))
        Dim seq = Programma.Righe(documento, "SELECT vasNumero, evId FROM ArVASequenza WHERE comCodice = @p0 ORDER BY vasNumero", Comma)
        ' Four steps were visited but only three rows exist. Going back and forward again did not
        ' add a record, and step numbers 1 to 3 match evId 1 to 3.
        Assert.Equal({"1:1", "2:2", "3:3"}, seq.Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString & ":" & r(1).ToString).ToArray())
        Dim el = Programma.Righe(documento, "SELECT evId, vaeRisultato FROM ArVAElementi WHERE comCodice = @p0 ORDER BY evId", Comma)
        ' All three elements store vaeRisultato 1 here. An element with no accepted set stores 2
        ' instead, as the next test shows.
        Assert.Equal({"1:1", "2:1", "3:1"}, el.Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString & ":" & r(1).ToString).ToArray())
        Dim ri = Programma.Righe(documento, "SELECT emId, rmId, varStato FROM ArVARisposte WHERE comCodice = @p0", Comma)
        ' Only one answer row is stored: element 1, answer 1, ticked (varStato 1).
        Assert.Equal({"1:1:1"}, ri.Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString & ":" & r(1).ToString & ":" & r(2).ToString).ToArray())
        Assert.Contains("Stato: Eseguita", Testi(frm.lsvRiepilogoAr))
        Assert.Contains("Risultato: Conforme", Testi(frm.lsvRiepilogoAr))
    End Sub

    <Fact>
    Public Sub ValutazioneAssistitaRisultatoPrendeLaSogliaPiuGraveEIRisultatiNonAccettati()
        ' Yes at step 1 (no result), answers 1 and 3 together are no accepted set (not compliant),
        ' step 3 yes (compliant): the total is the gravest, "Non Conforme".
        Dim frm As frmMain = ApriScheda("riepilogo")
        Assistita(frm, Sub(f)
                           Controllo(Of CheckBox)(f, "chkSi").Checked = True
                           Clic(f, "btnAvanti")
                           Spunta(f, 0, 1, 3)
                           Spunta(f, 1, 4, 5)
                           Clic(f, "btnAvanti")
                           Controllo(Of CheckBox)(f, "chkSi").Checked = True
                           Clic(f, "btnAvanti")
                       End Sub)

        Dim va = Programma.Righe(documento, "SELECT araRisultato, araCO, araNC FROM ArValutazioneAssistita WHERE comCodice = @p0", Comma)
        Assert.Equal(3L, CLng(va.Rows(0)("araRisultato")))
        Assert.StartsWith("Le misure di protezione adottate non sono sufficienti:", CStr(va.Rows(0)("araNC")))
        Assert.Contains("-Nessun riparo", CStr(va.Rows(0)("araNC")))
        Assert.Contains("-Libretto d'uso", CStr(va.Rows(0)("araCO")))
        Dim el = Programma.Righe(documento, "SELECT vaeRisultato FROM ArVAElementi WHERE comCodice = @p0 AND evId = @p1", Comma, 2)
        ' The multiple step (evId 2) stores 2, against 1 in the full-path test, while the total
        ' araRisultato goes from 2 to 3. The element results and the total use different numbers.
        Assert.Equal(2L, CLng(el.Rows(0)(0)))
        Assert.Contains("Risultato: Non Conforme", Testi(frm.lsvRiepilogoAr))
    End Sub

    <Fact>
    Public Sub ValutazioneAssistitaSenzaRispostaAvvisaESalvaOAzzeraRiscrivonoIlComma()
        Dim frm As frmMain = ApriScheda("riepilogo")
        ' A multiple question with nothing ticked: the program's message, the wizard stays on step 2.
        ' Then "Salva" stops the assessment: state "Da Completare", no result, no sequence.
        Dim visti As List(Of String) = Nothing
        Assistita(frm, Sub(f)
                           Controllo(Of CheckBox)(f, "chkSi").Checked = True
                           Clic(f, "btnAvanti")
                           ' Spunta is not called at step 2, so this forward click meets no ticked
                           ' answer; the messages it raises are kept in visti.
                           visti = ClicAperto(f, "btnAvanti")
                           ' The confirmation raised by btnSalva is answered with Si.
                           ClicAperto(f, "btnSalva", AddressOf Si)
                       End Sub)
        Assert.Contains(visti, Function(t) t.Contains("Per proseguire è necessario rispondere ad almeno un quesito."))
        Dim va = Programma.Righe(documento, "SELECT araStato, araRisultato FROM ArValutazioneAssistita WHERE comCodice = @p0", Comma)
        ' State 2 (shown as "Da Completare") and result 0, since no result was reached.
        Assert.Equal({2L, 0L}, va.Rows(0).ItemArray.Select(Function(v) CLng(v)).ToArray())
        Assert.Contains("Stato: Da Completare", Testi(frm.lsvRiepilogoAr))
        ' Only step 1 was answered before saving, so exactly one element row is stored.
        Assert.Equal(1L, CLng(Programma.Righe(documento, "SELECT COUNT(*) FROM ArVAElementi WHERE comCodice = @p0", Comma).Rows(0)(0)))

        ' The stored answer comes back on the next run; "Azzera" then empties the four tables.
        Dim ripresa As Boolean
        Assistita(frm, Sub(f)
                           ' chkSi is read as the wizard opens, before any click, so a True value
                           ' can only come from the answer stored by the earlier run.
                           ripresa = Controllo(Of CheckBox)(f, "chkSi").Checked
                           ClicAperto(f, "btnAzzera", AddressOf Si)
                       End Sub)
        Assert.True(ripresa)
        ' The table name is joined into the SQL and no comma filter is used, so each count covers
        ' the whole table.
        For Each tabella In {"ArValutazioneAssistita", "ArVAElementi", "ArVARisposte", "ArVASequenza"}
            Assert.Equal(0L, CLng(Programma.Righe(documento, "SELECT COUNT(*) FROM " & tabella).Rows(0)(0)))
        Next
    End Sub

    <Fact>
    Public Sub ValutazioneAssistitaSuUnFileNonMiscellaneoMostraIlMessaggio()
        Dim frm As frmMain = ApriScheda("riepilogo")
        ' The file type is changed after the document is open and before the button is pressed.
        ' With no answer action, the only window seen is expected to be the refusal message.
        ClassMain.ImpostaTipologiaFile("G")
        Dim visti = Assistita(frm, Nothing)
        Assert.Equal(1, visti.Count)
        Assert.Contains("La Valutazione Assistita non è disponibile per questa tipologia di file", visti(0))
    End Sub

    ' ---------------------------------------------------------------- Evaluation rows

    <Fact>
    Public Sub ValutazioneNuovaModificataEliminata()
        Dim frm As frmMain = ApriScheda("valutazione")
        ' Two rows are added in turn, and the second stays the grid's active row, as the next
        ' assertion checks.
        For Each testo In {"Primo", "Secondo"}
            Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiValutazione, "btnNuovoArValutazione"),
                                  Sub(f)
                                      Controllo(Of TextBox)(f, "txtNonConformita").Text = testo & " NC"
                                      Controllo(Of TextBox)(f, "txtConformita").Text = testo & " CO"
                                      Controllo(Of TextBox)(f, "txtNonApplicabilita").Text = testo & " NA"
                                      Clic(f, "btnOk")
                                  End Sub)
        Next
        Assert.Equal(2, frm.grdValutazioneAr.Rows.Count)
        Assert.Equal("Secondo CO", CStr(frm.grdValutazioneAr.ActiveRow.Cells("arvCO").Value))

        ' A mistake the form checks: an order that is not a number.
        frm.grdValutazioneAr.ActiveRow = frm.grdValutazioneAr.Rows(0)
        Dim visti As List(Of String) = Nothing
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiValutazione, "btnModificaArValutazione"),
                                          Sub(f)
                                              ' A non-numeric order is tried first so that its
                                              ' message is captured; then a valid order of 5 is
                                              ' typed and the form is confirmed.
                                              Controllo(Of TextBox)(f, "txtOrdine").Text = "dieci"
                                              visti = ClicAperto(f, "btnOk")
                                              Controllo(Of TextBox)(f, "txtOrdine").Text = "5"
                                              Controllo(Of TextBox)(f, "txtConformita").Text = "Cambiato"
                                              Clic(f, "btnOk")
                                          End Sub)
        Assert.Contains(visti, Function(t) t.Contains("Valore non valido per il campo Ordine"))
        Dim r = Programma.Righe(documento, "SELECT arvOrdine, arvCO, arvNC, arvNA FROM ArValutazione WHERE comCodice = @p0 ORDER BY arvOrdine", Comma)
        ' The second row got order 20 without the test typing one, so ORDER BY puts the edited row
        ' (5) first. Each row is joined from its ItemArray.
        Assert.Equal({"5|Cambiato|Primo NC|Primo NA", "20|Secondo CO|Secondo NC|Secondo NA"},
                     r.Rows.Cast(Of DataRow)().Select(Function(x) String.Join("|", x.ItemArray)).ToArray())

        ' The second grid row is deleted after confirmation with Si. One row must be left both in
        ' the grid and in ArValutazione.
        frm.grdValutazioneAr.ActiveRow = frm.grdValutazioneAr.Rows(1)
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiValutazione, "btnEliminaArValutazione"), AddressOf Si)
        Assert.Equal(1, frm.grdValutazioneAr.Rows.Count)
        Assert.Equal(1L, CLng(Programma.Righe(documento, "SELECT COUNT(*) FROM ArValutazione").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ValutazioneCopiaTuttoEIncollaTuttoPassanoPerGliAppunti()
        Dim frm As frmMain = ApriScheda("valutazione")
        Dim incollaAttivo As Boolean
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiValutazione, "btnNuovoArValutazione"),
                              Sub(f)
                                  Controllo(Of TextBox)(f, "txtNonConformita").Text = "riga 1" & Environment.NewLine & "riga 2"
                                  Controllo(Of TextBox)(f, "txtConformita").Text = "vedi #DSVF3A"
                                  Controllo(Of TextBox)(f, "txtNonApplicabilita").Text = "NA"
                                  ' The copy happens before btnAnnulla, so nothing is saved from
                                  ' this window, and the single row counted later comes only from
                                  ' the paste.
                                  Clic(f, "btnCopiaTutto")
                                  incollaAttivo = Controllo(Of Button)(f, "btnIncollaTutto").Enabled
                                  Clic(f, "btnAnnulla")
                              End Sub)
        Dim nl = Environment.NewLine
        ' The clipboard holds NC, CO and NA in that order, each after a #DSVF3A marker line. "vedi
        ' #DSVF3A" is written as "vedi  #DSVF3A" with two spaces, yet after the paste it comes
        ' back with one space, as the last assertion shows.
        Assert.Equal("#DSVF3A" & nl & "riga 1" & nl & "riga 2" & nl & "#DSVF3A" & nl & "vedi  #DSVF3A" & nl & "#DSVF3A" & nl & "NA", Clipboard.GetText())
        Assert.True(incollaAttivo)

        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiValutazione, "btnNuovoArValutazione"),
                              Sub(f)
                                  ' The paste raises a question that is answered with Si before
                                  ' the row is saved.
                                  ClicAperto(f, "btnIncollaTutto", AddressOf Si)
                                  Clic(f, "btnOk")
                              End Sub)
        Dim r = Programma.Righe(documento, "SELECT arvNC, arvCO, arvNA FROM ArValutazione")
        Assert.Equal(1, r.Rows.Count)
        Assert.Equal({"riga 1" & nl & "riga 2", "vedi #DSVF3A", "NA"}, r.Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())
    End Sub

    ' ---------------------------------------------------------------- Comments

    <Fact>
    Public Sub CommentiDellaValutazioneAssistitaMostratiECopiati()
        Dim frm As frmMain = ApriScheda("riepilogo")
        Assistita(frm, Sub(f)
                           ' Answering No at step 1 and going forward is enough to end the
                           ' assessment with one comment row.
                           Controllo(Of CheckBox)(f, "chkNo").Checked = True
                           Clic(f, "btnAvanti")
                       End Sub)
        ' DoEvents after selecting the tab lets the comment grid load before it is counted.
        frm.utcAnalisiRischi.Tabs("commenti").Selected = True
        Application.DoEvents()
        Assert.Equal(1, frm.grdCommentiAr.Rows.Count)

        Dim nc As String = Nothing
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiCommenti, "btnVisualizzaArCommenti"),
                              Sub(f)
                                  nc = Controllo(Of TextBox)(f, "txtNonConformita").Text
                                  Clic(f, "btnCopiaTutto")
                              End Sub)
        Assert.Equal("La valutazione dei rischi non è stata eseguita.", nc)
        Dim nl = Environment.NewLine
        ' The NC text is followed by empty CO and NA. The empty CO leaves a blank line after its
        ' marker, and the empty NA leaves only its marker line.
        Assert.Equal("#DSVF3A" & nl & nc & nl & "#DSVF3A" & nl & nl & "#DSVF3A" & nl, Clipboard.GetText())
    End Sub

    ' ---------------------------------------------------------------- Images

    <Fact>
    Public Sub ImmaginiNuovaAnteprimaApriModificaElimina()
        Dim frm As frmMain = ApriScheda("immagini")
        Dim cartella = Path.Combine(Path.GetDirectoryName(documento), "prova_ds")
        Directory.CreateDirectory(cartella)
        ' The image is 8 by 6 pixels, so the preview check below can tell it by its size.
        Dim foto = Programma.Immagine(Path.Combine(cartella, "foto.jpg"), 8, 6)

        Dim link As String = Nothing
        Dim visti As List(Of String) = Nothing
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiImmagini, "btnNuovoArImmagini"),
                                          Sub(f)
                                              ' An empty order is refused with the same message as
                                              ' a non-numeric one.
                                              Controllo(Of TextBox)(f, "txtOrdine").Text = ""
                                              visti = ClicAperto(f, "btnOk")
                                              Controllo(Of TextBox)(f, "txtOrdine").Text = "10"
                                              Controllo(Of TextBox)(f, "txtFile").Text = "foto.jpg"
                                              Controllo(Of TextBox)(f, "txtPercorso").Text = cartella
                                              Controllo(Of TextBox)(f, "txtDidascalia").Text = "Vista frontale"
                                              ' The link is read before OK. Ending with the image
                                              ' path shows it is built from txtPercorso and
                                              ' txtFile.
                                              link = Controllo(Of TextBox)(f, "txtImmagineLink").Text
                                              Clic(f, "btnOk")
                                          End Sub)
        Assert.Contains(visti, Function(t) t.Contains("Valore non valido per il campo Ordine"))
        Assert.EndsWith(foto, link)
        Assert.Equal(1, frm.grdImmaginiAr.Rows.Count)
        Assert.Equal("10|foto.jpg|Vista frontale", String.Join("|", Programma.Righe(documento, "SELECT ariOrdine, ariFile, ariDidascalia FROM ArImmagini").Rows(0).ItemArray))

        Dim dimensione As Drawing.Size
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiImmagini, "btnAnteprimaArImmagini"),
                              Sub(f)
                                  ' The preview is looked for by name and then among the form's
                                  ' own PictureBoxes. If none holds an image, dimensione stays at
                                  ' 0 by 0 and the assertion fails.
                                  Dim pb = f.Controls.Find("pbxAnteprima", True).Concat(f.Controls.OfType(Of PictureBox)()).OfType(Of PictureBox)().FirstOrDefault()
                                  If pb IsNot Nothing AndAlso pb.Image IsNot Nothing Then dimensione = pb.Image.Size
                              End Sub)
        Assert.Equal(New Drawing.Size(8, 6), dimensione)

        ' Open file with the program chosen in the preferences: a script that notes what it got.
        Dim nota = Path.Combine(cartella, "aperto.txt")
        Programma.ConPreferenze(Sub()
                                    ' Type 2 with a program path makes btnApriFileArImmagini hand
                                    ' the file to that program. The script writes what it receives
                                    ' into nota.
                                    ClassMain.AppPreferenze.showFileImmaginiTipo = 2
                                    ClassMain.AppPreferenze.showFileImmaginiProgramma = Programma.Script(Path.Combine(cartella, "apri.sh"), nota)
                                    Programma.Premi(frm.tbarAnalisiRischiImmagini, "btnApriFileArImmagini")
                                End Sub)
        ' The note is expected to hold exactly one line: the full path of the image.
        Assert.Equal({foto}, Programma.Attendi(nota, 1))

        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiImmagini, "btnModificaArImmagini"),
                              Sub(f)
                                  Controllo(Of TextBox)(f, "txtDidascalia").Text = "Vista laterale"
                                  Clic(f, "btnOk")
                              End Sub)
        Assert.Equal("Vista laterale", CStr(Programma.Righe(documento, "SELECT ariDidascalia FROM ArImmagini").Rows(0)(0)))

        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiImmagini, "btnEliminaArImmagini"), AddressOf Si)
        Assert.Equal(0, frm.grdImmaginiAr.Rows.Count)
        Assert.Equal(0L, CLng(Programma.Righe(documento, "SELECT COUNT(*) FROM ArImmagini").Rows(0)(0)))
    End Sub

    ' ---------------------------------------------------------------- Aids

    <Fact>
    Public Sub AiutiDelComma()
        Dim frm As frmMain = ApriScheda("aiuti")
        Assert.Equal(1, frm.grdAiutiAr.Rows.Count)
        Assert.Equal("Come valutare il comma", CStr(frm.grdAiutiAr.Rows(0).Cells("avTitolo").Value))
    End Sub

    ' ---------------------------------------------------------------- Risk items

    ''' <summary>One row in each management list that feeds the risk item's combos, saved through the program's data layer.</summary>
    Private Shared Sub ListeDiGestione()
        Dim dl = ClassMain.dlSalvataggio
        Dim ds = dl.dsSalvataggio
        ' DataTable.Clear removes rows without marking them deleted, so the Update calls below
        ' only insert the new rows and delete nothing in the database.
        ds.FasiVita.Clear()
        ds.Operazioni.Clear()
        ds.Modelli.Clear()
        ds.Pittogrammi.Clear()
        ' ProntaRiga runs before Rows.Add so the new row can be added and saved with its other
        ' non-null columns filled.
        Dim fv = ds.FasiVita.NewFasiVitaRow() : fv("fvDescrizione") = "Manutenzione" : ProntaRiga(fv) : ds.FasiVita.Rows.Add(fv)
        Dim op = ds.Operazioni.NewOperazioniRow() : op("opDescrizione") = "Pulizia" : ProntaRiga(op) : ds.Operazioni.Rows.Add(op)
        Dim mo = ds.Modelli.NewModelliRow() : mo("moCodice") = "M1" : mo("moDescrizione") = "Pressa" : ProntaRiga(mo) : ds.Modelli.Rows.Add(mo)
        Dim pt = ds.Pittogrammi.NewPittogrammiRow() : pt("ptDescrizione") = "Pericolo" : pt("ptLink") = "p.jpg" : ProntaRiga(pt) : ds.Pittogrammi.Rows.Add(pt)
        dl.daFasiVita.Update(ds.FasiVita)
        dl.daOperazioni.Update(ds.Operazioni)
        dl.daModelli.Update(ds.Modelli)
        dl.daPittogrammi.Update(ds.Pittogrammi)
        ds.AcceptChanges()
    End Sub

    ''' <summary>Fills the other non-null columns of a list row with neutral values.</summary>
    Private Shared Sub ProntaRiga(ByVal r As DataRow)
        For Each c As DataColumn In r.Table.Columns
            ' Auto-increment columns and columns that already hold a value are left alone. Columns
            ' of other types, such as Boolean or Date, stay DBNull.
            If c.AutoIncrement OrElse Not IsDBNull(r(c)) Then Continue For
            If c.DataType Is GetType(String) Then
                r(c) = ""
            ElseIf c.DataType Is GetType(Integer) OrElse c.DataType Is GetType(Short) OrElse c.DataType Is GetType(Long) Then
                r(c) = 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' lato is "In" or "Out" and picks which set of four combos is set. The arguments are severity,
    ''' frequency, probability and avoidability.
    ''' </summary>
    Private Shared Sub Rischio(ByVal f As Form, ByVal lato As String, ByVal g As Integer, ByVal fr As Integer, ByVal p As Integer, ByVal a As Integer)
        Controllo(Of UltraCombo)(f, "cboGravita" & lato).Value = g
        Controllo(Of UltraCombo)(f, "cboFrequenza" & lato).Value = fr
        Controllo(Of UltraCombo)(f, "cboProbabilita" & lato).Value = p
        Controllo(Of UltraCombo)(f, "cboEvitabilita" & lato).Value = a
    End Sub

    <Fact>
    Public Sub CriticitaNuovaConListeESottofinestreModificataEliminata()
        Dim frm As frmMain = ApriScheda("criticita")
        ListeDiGestione()
        Dim fasi As String() = Nothing, silpl, grassetto As Boolean
        Dim visti As New List(Of String)
        Programma.ConDialoghi(
            Sub() Programma.Premi(frm.tbarAnalisiRischiCriticita, "btnNuovoArCriticita"),
            Sub(f)
                fasi = Controllo(Of ComboBox)(f, "cboFasiDiVita").Items.Cast(Of Object)().Select(Function(o) CStr(o)).ToArray()
                Controllo(Of ComboBox)(f, "cboFasiDiVita").Text = "Manutenzione"
                Controllo(Of ComboBox)(f, "cboOperazioni").Text = "Pulizia"
                Controllo(Of TextBox)(f, "txtPericolo").Text = "Schiacciamento"
                Controllo(Of TextBox)(f, "txtRischiResiduiCommento").Text = "Protezione fissa"
                ' In 2,3,4,5 gives class 3+4+5 = 12 with ARANCIO, and Out 1,1,1,1 gives class 3
                ' with no colour, as the saved row shows.
                Rischio(f, "In", 2, 3, 4, 5)
                Rischio(f, "Out", 1, 1, 1, 1)
                ' The number dialog is confirmed empty first, and its refusal message joins visti.
                ' It is then filled with 2 and type index 1, which is saved as "2 OC".
                visti.AddRange(ClicSuScheda(f, "btnPEPiu", Sub(p)
                                                            visti.AddRange(ClicAperto(p, "btnOk"))
                                                            Controllo(Of TextBox)(p, "txtNumero").Text = "2"
                                                            Controllo(Of ComboBox)(p, "cboTipologia").SelectedIndex = 1
                                                            Clic(p, "btnOk")
                                                        End Sub))
                ClicSuScheda(f, "btnMoPiu", Sub(m)
                                              Controllo(Of ComboBox)(m, "cboModelli").SelectedIndex = 0
                                              Clic(m, "btnOk")
                                          End Sub)
                ClicSuScheda(f, "btnPTPiu", Sub(t)
                                              Controllo(Of ComboBox)(t, "cboPitt").SelectedIndex = 0
                                              Clic(t, "btnOk")
                                          End Sub)
                visti.AddRange(ClicSuScheda(f, "btnSILPL", Sub(sp)
                                                             ' The visibility of btnSILPL is read on the main
                                                             ' window while the SIL/PL window is open. The label
                                                             ' in_lbl2_1113 is the severity 2 cell for classes 11
                                                             ' to 13, where class 12 falls.
                                                             silpl = Controllo(Of Button)(f, "btnSILPL").Visible
                                                             grassetto = Controllo(Of Label)(sp, "in_lbl2_1113").Font.Bold
                                                             Clic(sp, "btnAnnulla")
                                                         End Sub))
                Clic(f, "btnOk")
            End Sub)

        Assert.Equal({"Manutenzione"}, fasi)
        Assert.True(silpl, "btnSILPL shown")
        Assert.Contains(visti, Function(t) t.Contains("Valore non valido per il campo Numero"))
        ' Some entry in visti must start with FrmEditSilPl, which shows the SIL/PL window was
        ' actually opened.
        Assert.Contains(visti, Function(t) t.StartsWith("FrmEditSilPl"))
        Assert.True(grassetto)
        Dim r = Programma.Righe(documento, "SELECT * FROM ArCriticita WHERE comCodice = @p0", Comma)
        Assert.Equal(1, r.Rows.Count)
        Dim c = r.Rows(0)
        Assert.Equal("Manutenzione|Pulizia|Schiacciamento", String.Join("|", c("arcFasiDiVita"), c("arcOperazioni"), c("arcPericolo")))
        Assert.Equal("12|ARANCIO|3|", String.Join("|", c("arcClasseClIn"), c("arcClasseClColoreIn"), c("arcClasseClOut"), c("arcClasseClColoreOut")))
        Assert.Equal("2 OC", CStr(c("arcPersoneEsposte")))
        Assert.Equal("M1 - Pressa", CStr(c("arcModelli")))
        Assert.Equal("Pericolo # p.jpg", CStr(c("arcPitt")))
        Assert.Equal(1, frm.grdCriticitaAr.Rows.Count)
        ' ARANCIO is painted as RGB 255,128,0 in the grid cell.
        Assert.Equal(Drawing.Color.FromArgb(255, 128, 0), frm.grdCriticitaAr.Rows(0).Cells("arcClasseClIn").Appearance.BackColor)
        Dim residui = frm.grdCriticitaAr.DisplayLayout.Bands(0).Columns("arcRischiResiduiCommento")
        Assert.Equal("Rischi residui|False|Protezione fissa", String.Join("|", residui.Header.Caption, residui.Hidden, frm.grdCriticitaAr.Rows(0).Cells("arcRischiResiduiCommento").Value))

        ' Edit: an order that is not a number is refused, then the residual risk goes yellow.
        frm.grdCriticitaAr.ActiveRow = frm.grdCriticitaAr.Rows(0)
        Dim classe As String = Nothing
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiCriticita, "btnModificaArCriticita"),
                                      Sub(f)
                                          ' The class is read as the edit window opens, so 12 must
                                          ' be the value reloaded from the saved row.
                                          classe = Controllo(Of TextBox)(f, "txtClasseIn").Text
                                          Controllo(Of TextBox)(f, "txtOrdine").Text = "x"
                                          visti = ClicAperto(f, "btnOk")
                                          Controllo(Of TextBox)(f, "txtOrdine").Text = "10"
                                          ' Out 3,1,2,2 gives class 1+2+2 = 5 with GIALLO, the
                                          ' same result as the case {3,1,2,2} in the next test.
                                          Rischio(f, "Out", 3, 1, 2, 2)
                                          Clic(f, "btnOk")
                                      End Sub)
        Assert.Equal("12", classe)
        Assert.Contains(visti, Function(t) t.Contains("Valore non valido per il campo Ordine"))
        c = Programma.Righe(documento, "SELECT arcClasseClOut, arcClasseClColoreOut FROM ArCriticita").Rows(0)
        Assert.Equal("5|GIALLO", String.Join("|", c.ItemArray))
        Assert.Equal(Drawing.Color.Yellow, frm.grdCriticitaAr.Rows(0).Cells("arcClasseClOut").Appearance.BackColor)

        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiCriticita, "btnEliminaArCriticita"), AddressOf Si)
        Assert.Equal(0, frm.grdCriticitaAr.Rows.Count)
        Assert.Equal(0L, CLng(Programma.Righe(documento, "SELECT COUNT(*) FROM ArCriticita").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub CriticitaClasseDiRischioRicalcolataAOgniCambio()
        Dim frm As frmMain = ApriScheda("criticita")
        Dim casi As New List(Of String)
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiCriticita, "btnNuovoArCriticita"),
                              Sub(f)
                                  ' severity, frequency, probability, avoidability -> class, colour, marked cell
                                  For Each v In {({1, 3, 4, 3}), ({1, 1, 2, 1}), ({1, 4, 5, 5}), ({2, 2, 3, 3}), ({3, 1, 2, 2}), ({3, 5, 5, 5}), ({4, 1, 1, 1}), ({0, 5, 5, 5})}
                                      Rischio(f, "In", v(0), v(1), v(2), v(3))
                                      ' The five range labels of row v(0) are searched for the one
                                      ' showing "I". Severity 0 has no such labels, so that case
                                      ' records "-".
                                      Dim marcata = f.Controls.Find("in_lbl" & v(0) & "_34", True).Concat(f.Controls.Find("in_lbl" & v(0) & "_57", True)) _
                                          .Concat(f.Controls.Find("in_lbl" & v(0) & "_810", True)).Concat(f.Controls.Find("in_lbl" & v(0) & "_1113", True)) _
                                          .Concat(f.Controls.Find("in_lbl" & v(0) & "_1415", True)).FirstOrDefault(Function(l) l.Text = "I")
                                      casi.Add(Controllo(Of TextBox)(f, "txtClasseIn").Text & " " & CStr(Campo(f, "coloreIN")) & " " &
                                               CStr(Campo(f, "descrizioneSIL")) & " " & If(marcata Is Nothing, "-", marcata.Name))
                                  Next
                                  ' The Out chart shows the In mark too.
                                  Rischio(f, "In", 2, 3, 4, 5)
                                  Rischio(f, "Out", 2, 3, 4, 5)
                                  ' With In and Out on the same cell, the Out chart's label reads
                                  ' "IO".
                                  casi.Add(Controllo(Of Label)(f, "out_lbl2_1113").Text)
                              End Sub)
        Assert.Equal({"10   in_lbl1_810", "4   in_lbl1_34", "14 ARANCIO SIL 1 in_lbl1_1415", "8 GIALLO + MIS in_lbl2_810",
                      "5 GIALLO + MIS in_lbl3_57", "15 ARANCIO SIL 3 in_lbl3_1415", "3 ARANCIO SIL 2 in_lbl4_34", "15   -", "IO"}, casi)
    End Sub

    <Fact>
    Public Sub CriticitaSfogliaAnnullatoTieneLImmagineScelta()
        Dim frm As frmMain = ApriScheda("criticita")
        Dim immagine As String = Programma.Immagine(Path.Combine(Programma.CartellaTemporanea(), "riparo.jpg"), 40, 30)
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiCriticita, "btnNuovoArCriticita"),
                              Sub(f)
                                  ' Each image is chosen, then a second browse is cancelled.
                                  For Each n In {"1", "2", "3"}
                                      ' Each browse first chooses the image, and the second browse
                                      ' gets no answer. The saved row must still hold the image
                                      ' chosen first.
                                      ClicSuScheda(f, "btnSfoglia" & n, Sub(d) Programma.ScegliFile(d, immagine))
                                      ClicSuScheda(f, "btnSfoglia" & n, Nothing)
                                  Next
                                  Clic(f, "btnOk")
                              End Sub)
        Dim c = Programma.Righe(documento, "SELECT arcRid1Imm, arcRid2Imm, arcRid3Imm FROM ArCriticita WHERE comCodice = @p0", Comma).Rows(0)
        Assert.Equal({immagine, immagine, immagine}, c.ItemArray.Select(Function(x) CStr(x)).ToArray())
    End Sub

    <Fact>
    Public Sub TipologiaCriticitaSalvataEMostrata()
        Dim frm As frmMain = ApriScheda("criticita")
        ' Before a type is chosen, the list shows the label with nothing after it.
        Assert.Equal({"Tipologia:"}, Testi(frm.lsvCriticitaAr))
        Programma.ConDialoghi(Sub() Programma.Premi(frm.tbarAnalisiRischiCriticita, "btnTipologiaArCriticita"),
                              Sub(f)
                                  ' Type 2 is shown as "Determinazione rischio intermedio" and
                                  ' stored as actTipo 2.
                                  Controllo(Of UltraCombo)(f, "cboTipologia").Value = 2
                                  Clic(f, "btnOk")
                              End Sub)
        Assert.Equal({"Tipologia: Determinazione rischio intermedio"}, Testi(frm.lsvCriticitaAr))
        Assert.Equal(2L, CLng(Programma.Righe(documento, "SELECT actTipo FROM ArCriticitaTipologia WHERE comCodice = @p0", Comma).Rows(0)(0)))
    End Sub

End Class
