' Saves the risk row being edited to the ArCriticita table and handles the form controls that feed
' it. SalvaDati inserts a new row when AppStato.arcId is -1, stores the new key in arcId, and then
' runs the edit block for any positive arcId, so one call after an insert can also write a second
' round of changes. The browse buttons write a full path into txtImmagineN and a file name into
' txtImmagine_N. SalvaDati reads both boxes and clears the stored path whenever the name box is
' empty. The pictogram buttons edit testoPittogrammi, a newline-separated string saved as arcPitt,
' and the cboRidN handlers set ridrigaN, which the matching file dialog opens in.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports VB = Microsoft.VisualBasic

Imports Infragistics.Win.UltraWinToolbars

Imports System.Data.OleDb
Imports System.Text.RegularExpressions


Partial Public Class FrmEditArCriticita
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both paths read every value straight from the form controls. The form closes only when the
    ''' whole sequence finishes without an exception, so any error leaves the form open with the
    ''' user's input in place.
    ''' </summary>
    Private Sub SalvaDati()

        'Aggiorno i grafici:
        CalcolaGraficoClasse()

        ' CalcolaGraficoClasse is called before this Try, so an exception it raises is not caught
        ' by the message box below and goes to the caller.
        Try

            'Aggiornamento archivio:
            If (ClassMain.AppStato.arcId = -1) Then
                'Inserimento nuovo record:
                Dim NuovoArCriticita As XSalvataggio.ArCriticitaRow
                ' NewArCriticitaRow only creates a detached row with the table's columns. Nothing
                ' reaches the DataTable until AddArCriticitaRow further down.
                NuovoArCriticita = ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita.NewArCriticitaRow

                ' Every Integer.Parse in the insert path runs before the row is added. A
                ' non-numeric value such as "1a" throws FormatException into the Catch, and the
                ' table is left unchanged.
                NuovoArCriticita.arcOrdine = Integer.Parse(txtOrdine.Text)
                NuovoArCriticita.arcSerNo = 0
                NuovoArCriticita.arcPericolo = txtPericolo.Text
                NuovoArCriticita.arcLocazionePericolo = txtLocazionePericolo.Text
                ' CType of a combo Value that is Nothing gives 0. A non-numeric value throws
                ' InvalidCastException, which the Catch shows like any other error.
                NuovoArCriticita.arcPerNo = CType(cboPerNo.Value, Integer)

                ' The In and Out sets are four parallel integers, each copied from its own combo.
                ' The SIL and PL blocks below reuse only the In set.
                NuovoArCriticita.arcGravitaSeIn = CType(cboGravitaIn.Value, Integer)
                NuovoArCriticita.arcFrequenzaFrIn = CType(cboFrequenzaIn.Value, Integer)
                NuovoArCriticita.arcProbabilitaPrIn = CType(cboProbabilitaIn.Value, Integer)
                NuovoArCriticita.arcEvitabilitaAvIn = CType(cboEvitabilitaIn.Value, Integer)

                NuovoArCriticita.arcGravitaSeOut = CType(cboGravitaOut.Value, Integer)
                NuovoArCriticita.arcFrequenzaFrOut = CType(cboFrequenzaOut.Value, Integer)
                NuovoArCriticita.arcProbabilitaPrOut = CType(cboProbabilitaOut.Value, Integer)
                NuovoArCriticita.arcEvitabilitaAvOut = CType(cboEvitabilitaOut.Value, Integer)

                ' An empty class box is stored as 0. Any other text must parse as an integer, so
                ' "" becomes 0 while "x" aborts the save.
                If (Not (txtClasseIn.Text = "")) Then
                    NuovoArCriticita.arcClasseClIn = Integer.Parse(txtClasseIn.Text)
                Else
                    NuovoArCriticita.arcClasseClIn = 0
                End If

                If (Not (txtClasseOut.Text = "")) Then
                    NuovoArCriticita.arcClasseClOut = Integer.Parse(txtClasseOut.Text)
                Else
                    NuovoArCriticita.arcClasseClOut = 0
                End If

                ' If both boxes are ticked, the sufficient check wins and "si" is stored. If
                ' neither is ticked, the value is an empty string.
                If (chkMisuraSufficiente.Checked = True) Then
                    NuovoArCriticita.arcSicurezzaAdeguata = "si"
                Else
                    If (chkMisuraInsufficiente.Checked = True) Then
                        NuovoArCriticita.arcSicurezzaAdeguata = "no"
                    Else
                        NuovoArCriticita.arcSicurezzaAdeguata = ""
                    End If
                End If

                NuovoArCriticita.arcRischiResidui = ""
                NuovoArCriticita.arcMisureSicurezza = txtMisureDiSicurezza.Text
                NuovoArCriticita.arcIstrPitt = txtIstrPitt.Text
                NuovoArCriticita.arcCommenti = txtCommenti.Text
                NuovoArCriticita.arcRischiResiduiCommento = txtRischiResiduiCommento.Text
                NuovoArCriticita.arcFasiDiVita = cboFasiDiVita.Text
                NuovoArCriticita.arcOperazioni = cboOperazioni.Text

                ' This value does not survive the insert, because the temporary string slots are
                ' all reset to "" just before the row is added.
                NuovoArCriticita.arcTempStrA = cboPericolo.Text

                'Aggiornamento array persone esposte:
                NuovoArCriticita.arcPersoneEsposte = testoPersoneEsposte
                NuovoArCriticita.arcModelli = testoModelli

                NuovoArCriticita.arcRid1 = cboRid1.Text
                NuovoArCriticita.arcRid1Imm = txtImmagine1.Text
                ' The full path comes from txtImmagine1, but an empty name box overrides it. If
                ' the user blanks txtImmagine_1, arcRid1Imm is saved as "" even when a path is
                ' still present.
                If (txtImmagine_1.Text = "") Then
                    NuovoArCriticita.arcRid1Imm = ""
                End If
                NuovoArCriticita.arcRid2 = cboRid2.Text
                NuovoArCriticita.arcRid2Imm = txtImmagine2.Text
                If (txtImmagine_2.Text = "") Then
                    NuovoArCriticita.arcRid2Imm = ""
                End If
                NuovoArCriticita.arcRid3 = cboRid3.Text
                NuovoArCriticita.arcRid3Imm = txtImmagine3.Text
                If (txtImmagine_3.Text = "") Then
                    NuovoArCriticita.arcRid3Imm = ""
                End If

                ' testoPittogrammi holds one pictogram per line and is kept up to date by
                ' AggiungiPitt and EliminaPitt.
                NuovoArCriticita.arcPitt = testoPittogrammi

                ' Ties the new row to the element currently selected in ClassMain.
                NuovoArCriticita.comCodice = ClassMain.ElementoSelezionato.eleComma

                ' The class colours come from the form's coloreIN and coloreOUT fields. Both In
                ' and Out descriptions are written as empty strings.
                NuovoArCriticita.arcClasseClColoreIn = coloreIN
                NuovoArCriticita.arcClasseClDescrizioneIn = ""
                NuovoArCriticita.arcClasseClColoreOut = coloreOUT
                NuovoArCriticita.arcClasseClDescrizioneOut = ""

                'Inizializzazioni:
                NuovoArCriticita.arcGravitaSe = 0
                ' These columns get zeros rather than being left unset, so the row has no null in
                ' them when it is added.
                NuovoArCriticita.arcFrequenzaFr = 0
                NuovoArCriticita.arcProbabilitaPr = 0
                NuovoArCriticita.arcEvitabilitaAv = 0
                NuovoArCriticita.arcClasseCl = 0

                'Dati SIL
                If (abilitatoSILPL = True) Then
                    ' When abilitatoSILPL is set, the SIL columns mirror the In values. For
                    ' example, gravity 3 and class text "4" give arcGravitaSeSil 3 and
                    ' arcClasseClSil 4, with colour coloreIN and description descrizioneSIL.
                    NuovoArCriticita.arcGravitaSeSil = CType(cboGravitaIn.Value, Integer)
                    NuovoArCriticita.arcFrequenzaFrSil = CType(cboFrequenzaIn.Value, Integer)
                    NuovoArCriticita.arcProbabilitaPrSil = CType(cboProbabilitaIn.Value, Integer)
                    NuovoArCriticita.arcEvitabilitaAvSil = CType(cboEvitabilitaIn.Value, Integer)

                    If (Not (txtClasseIn.Text = "")) Then
                        NuovoArCriticita.arcClasseClSil = Integer.Parse(txtClasseIn.Text)
                    Else
                        NuovoArCriticita.arcClasseClSil = 0
                    End If

                    NuovoArCriticita.arcClasseClColoreSil = coloreIN
                    NuovoArCriticita.arcClasseClDescrizioneSil = descrizioneSIL
                Else
                    'inizializzazioni:
                    NuovoArCriticita.arcGravitaSeSil = 0
                    NuovoArCriticita.arcFrequenzaFrSil = 0
                    NuovoArCriticita.arcProbabilitaPrSil = 0
                    NuovoArCriticita.arcEvitabilitaAvSil = 0
                    NuovoArCriticita.arcClasseClSil = 0
                    NuovoArCriticita.arcClasseClColoreSil = ""
                    NuovoArCriticita.arcClasseClDescrizioneSil = ""
                End If

                'Dati PL
                If (abilitatoSILPL = True) Then
                    ' The PL columns follow the same rule as SIL, taking the same In values and
                    ' coloreIN but using descrizionePL as the description.
                    NuovoArCriticita.arcGravitaSePl = CType(cboGravitaIn.Value, Integer)
                    NuovoArCriticita.arcFrequenzaFrPl = CType(cboFrequenzaIn.Value, Integer)
                    NuovoArCriticita.arcProbabilitaPrPl = CType(cboProbabilitaIn.Value, Integer)
                    NuovoArCriticita.arcEvitabilitaAvPl = CType(cboEvitabilitaIn.Value, Integer)

                    If (Not (txtClasseIn.Text = "")) Then
                        NuovoArCriticita.arcClasseClPl = Integer.Parse(txtClasseIn.Text)
                    Else
                        NuovoArCriticita.arcClasseClPl = 0
                    End If

                    NuovoArCriticita.arcClasseClColorePl = coloreIN
                    NuovoArCriticita.arcClasseClDescrizionePl = descrizionePL
                Else
                    'inizializzazioni:
                    NuovoArCriticita.arcGravitaSePl = 0
                    NuovoArCriticita.arcFrequenzaFrPl = 0
                    NuovoArCriticita.arcProbabilitaPrPl = 0
                    NuovoArCriticita.arcEvitabilitaAvPl = 0
                    NuovoArCriticita.arcClasseClPl = 0
                    NuovoArCriticita.arcClasseClColorePl = ""
                    NuovoArCriticita.arcClasseClDescrizionePl = ""
                End If

                ' New rows start with an empty note and note number 0. The edit path applies the
                ' same defaults to rows whose note columns are null.
                NuovoArCriticita.arcNote = ""
                NuovoArCriticita.arcNoteNum = 0

                NuovoArCriticita.arcTempIntA = 0
                NuovoArCriticita.arcTempIntB = 0
                NuovoArCriticita.arcTempIntC = 0
                NuovoArCriticita.arcTempIntD = 0
                NuovoArCriticita.arcTempIntE = 0

                ' The five temporary string slots are cleared here, and that includes arcTempStrA,
                ' which was set from cboPericolo earlier.
                NuovoArCriticita.arcTempStrA = ""
                NuovoArCriticita.arcTempStrB = ""
                NuovoArCriticita.arcTempStrC = ""
                NuovoArCriticita.arcTempStrD = ""
                NuovoArCriticita.arcTempStrE = ""

                ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita.AddArCriticitaRow(NuovoArCriticita)
                ' Update sends every pending change in the ArCriticita table, not only this row.
                ' If it throws, the added row is taken out again and the form stays open behind
                ' the error message.
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daArCriticita, ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita, NuovoArCriticita)
                ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita.AcceptChanges()

                ' arcId now holds whatever key the row carries after the adapter update. The block
                ' below runs for the same row only when that key is positive.
                ClassMain.AppStato.arcId = NuovoArCriticita.arcId

            End If

            ' This is reached for an existing record and also right after an insert whose key came
            ' back positive. In the second case, any column the insert left different from the
            ' form, such as arcTempStrA against cboPericolo.Text, is written here and sent by the
            ' Update below.
            If (ClassMain.AppStato.arcId > 0) Then
                'Modifica di un record esistente:
                Dim RigaDaModificare As XSalvataggio.ArCriticitaRow
                ' FindByarcId searches by primary key within the rows already loaded in the
                ' DataSet and returns Nothing when the key is absent.
                RigaDaModificare = ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita.FindByarcId(ClassMain.AppStato.arcId)

                ' When the row is not found, no column is changed, but the Update, AcceptChanges
                ' and Close below still run.
                If (Not (RigaDaModificare Is Nothing)) Then
                    ' Each column is assigned only when the form value differs from the stored
                    ' one. An order box that does not parse aborts the save here, before any
                    ' column is modified.
                    If (Not (Integer.Parse(txtOrdine.Text) = RigaDaModificare.arcOrdine)) Then RigaDaModificare.arcOrdine = Integer.Parse(txtOrdine.Text)

                    'Modificato 20090822:
                    If (Not (cboFasiDiVita.Text = RigaDaModificare.arcFasiDiVita)) Then RigaDaModificare.arcFasiDiVita = cboFasiDiVita.Text

                    'Modificato 20090822:
                    If (Not (cboOperazioni.Text = RigaDaModificare.arcOperazioni)) Then RigaDaModificare.arcOperazioni = cboOperazioni.Text

                    'Modificato 20091106:
                    If (Not (cboPericolo.Text = RigaDaModificare.arcTempStrA)) Then RigaDaModificare.arcTempStrA = cboPericolo.Text

                    If (Not (txtPericolo.Text = RigaDaModificare.arcPericolo)) Then RigaDaModificare.arcPericolo = txtPericolo.Text
                    If (Not (txtLocazionePericolo.Text = RigaDaModificare.arcLocazionePericolo)) Then RigaDaModificare.arcLocazionePericolo = txtLocazionePericolo.Text

                    'Aggiornamento array soggetti:
                    If (Not (testoPersoneEsposte = RigaDaModificare.arcPersoneEsposte)) Then RigaDaModificare.arcPersoneEsposte = testoPersoneEsposte
                    'Modificato 20090610:
                    If (Not (testoModelli = RigaDaModificare.arcModelli)) Then RigaDaModificare.arcModelli = testoModelli

                    'Modificati 20090821 -
                    RigaDaModificare.arcRid1 = cboRid1.Text
                    ' The reduction texts and image paths are written unconditionally here. The
                    ' name-box checks further down can still clear a path afterwards.
                    RigaDaModificare.arcRid1Imm = txtImmagine1.Text
                    'Modificato 20090818 -
                    RigaDaModificare.arcRid2 = cboRid2.Text
                    RigaDaModificare.arcRid2Imm = txtImmagine2.Text
                    'Modificato 20090818 -
                    RigaDaModificare.arcRid3 = cboRid3.Text
                    RigaDaModificare.arcRid3Imm = txtImmagine3.Text

                    'Aggiornamento array pittogrammi:
                    If (Not (testoPittogrammi = RigaDaModificare.arcPitt)) Then RigaDaModificare.arcPitt = testoPittogrammi

                    If (Not (cboRid1.Text = RigaDaModificare.arcRid1)) Then RigaDaModificare.arcRid1 = cboRid1.Text
                    If (Not (cboRid2.Text = RigaDaModificare.arcRid2)) Then RigaDaModificare.arcRid2 = cboRid2.Text
                    If (Not (cboRid3.Text = RigaDaModificare.arcRid3)) Then RigaDaModificare.arcRid3 = cboRid3.Text

                    If (Not (txtImmagine1.Text = RigaDaModificare.arcRid1Imm)) Then RigaDaModificare.arcRid1Imm = txtImmagine1.Text
                    ' Each empty-name check comes after its path comparison. Because of that
                    ' order, a blank name box clears arcRid1Imm even though the path was just
                    ' copied in. With the two lines in the opposite order, the path would win.
                    If (txtImmagine_1.Text = "") Then RigaDaModificare.arcRid1Imm = ""
                    If (Not (txtImmagine2.Text = RigaDaModificare.arcRid2Imm)) Then RigaDaModificare.arcRid2Imm = txtImmagine2.Text
                    If (txtImmagine_2.Text = "") Then RigaDaModificare.arcRid2Imm = ""
                    If (Not (txtImmagine3.Text = RigaDaModificare.arcRid3Imm)) Then RigaDaModificare.arcRid3Imm = txtImmagine3.Text
                    If (txtImmagine_3.Text = "") Then RigaDaModificare.arcRid3Imm = ""

                    If (Not (txtMisureDiSicurezza.Text = RigaDaModificare.arcMisureSicurezza)) Then RigaDaModificare.arcMisureSicurezza = txtMisureDiSicurezza.Text
                    If (Not (txtIstrPitt.Text = RigaDaModificare.arcIstrPitt)) Then RigaDaModificare.arcIstrPitt = txtIstrPitt.Text
                    If (Not (txtCommenti.Text = RigaDaModificare.arcCommenti)) Then RigaDaModificare.arcCommenti = txtCommenti.Text
                    If (Not (txtRischiResiduiCommento.Text = RigaDaModificare.arcRischiResiduiCommento)) Then RigaDaModificare.arcRischiResiduiCommento = txtRischiResiduiCommento.Text

                    ' The si/no/empty choice follows the same rule as on insert, with the
                    ' sufficient box taking priority.
                    Dim nuovoValoreSicurezzaAdeguata As String = ""
                    If (chkMisuraSufficiente.Checked = True) Then
                        nuovoValoreSicurezzaAdeguata = "si"
                    Else
                        If (chkMisuraInsufficiente.Checked = True) Then
                            nuovoValoreSicurezzaAdeguata = "no"
                        Else
                            nuovoValoreSicurezzaAdeguata = ""
                        End If
                    End If
                    If (Not (nuovoValoreSicurezzaAdeguata = RigaDaModificare.arcSicurezzaAdeguata)) Then RigaDaModificare.arcSicurezzaAdeguata = nuovoValoreSicurezzaAdeguata

                    ' An empty box counts as 0 in the comparison, so clearing txtClasseIn stores 0
                    ' rather than leaving the previous class.
                    Dim nuovoValoreClasseClIn As Integer
                    nuovoValoreClasseClIn = 0
                    If (Not (txtClasseIn.Text = "")) Then
                        nuovoValoreClasseClIn = Integer.Parse(txtClasseIn.Text)
                    Else
                        nuovoValoreClasseClIn = 0
                    End If
                    If (Not (nuovoValoreClasseClIn = RigaDaModificare.arcClasseClIn)) Then RigaDaModificare.arcClasseClIn = nuovoValoreClasseClIn

                    Dim nuovoValoreClasseClOut As Integer
                    nuovoValoreClasseClOut = 0
                    If (Not (txtClasseOut.Text = "")) Then
                        nuovoValoreClasseClOut = Integer.Parse(txtClasseOut.Text)
                    Else
                        nuovoValoreClasseClOut = 0
                    End If
                    If (Not (nuovoValoreClasseClOut = RigaDaModificare.arcClasseClOut)) Then RigaDaModificare.arcClasseClOut = nuovoValoreClasseClOut

                    ' The person number and the eight In/Out combos are compared after conversion
                    ' to Integer. A combo whose Value is Nothing compares as 0.
                    If (Not (CType(cboPerNo.Value, Integer) = RigaDaModificare.arcPerNo)) Then RigaDaModificare.arcPerNo = CType(cboPerNo.Value, Integer)

                    If (Not (CType(cboGravitaIn.Value, Integer) = RigaDaModificare.arcGravitaSeIn)) Then RigaDaModificare.arcGravitaSeIn = CType(cboGravitaIn.Value, Integer)
                    If (Not (CType(cboFrequenzaIn.Value, Integer) = RigaDaModificare.arcFrequenzaFrIn)) Then RigaDaModificare.arcFrequenzaFrIn = CType(cboFrequenzaIn.Value, Integer)
                    If (Not (CType(cboProbabilitaIn.Value, Integer) = RigaDaModificare.arcProbabilitaPrIn)) Then RigaDaModificare.arcProbabilitaPrIn = CType(cboProbabilitaIn.Value, Integer)
                    If (Not (CType(cboEvitabilitaIn.Value, Integer) = RigaDaModificare.arcEvitabilitaAvIn)) Then RigaDaModificare.arcEvitabilitaAvIn = CType(cboEvitabilitaIn.Value, Integer)
                    If (Not (CType(cboGravitaOut.Value, Integer) = RigaDaModificare.arcGravitaSeOut)) Then RigaDaModificare.arcGravitaSeOut = CType(cboGravitaOut.Value, Integer)
                    If (Not (CType(cboFrequenzaOut.Value, Integer) = RigaDaModificare.arcFrequenzaFrOut)) Then RigaDaModificare.arcFrequenzaFrOut = CType(cboFrequenzaOut.Value, Integer)
                    If (Not (CType(cboProbabilitaOut.Value, Integer) = RigaDaModificare.arcProbabilitaPrOut)) Then RigaDaModificare.arcProbabilitaPrOut = CType(cboProbabilitaOut.Value, Integer)
                    If (Not (CType(cboEvitabilitaOut.Value, Integer) = RigaDaModificare.arcEvitabilitaAvOut)) Then RigaDaModificare.arcEvitabilitaAvOut = CType(cboEvitabilitaOut.Value, Integer)

                    ' Only the colours are refreshed on edit. The In and Out description columns
                    ' are not touched by this path.
                    If (Not (coloreIN = RigaDaModificare.arcClasseClColoreIn)) Then RigaDaModificare.arcClasseClColoreIn = coloreIN
                    If (Not (coloreOUT = RigaDaModificare.arcClasseClColoreOut)) Then RigaDaModificare.arcClasseClColoreOut = coloreOUT
                    '
                    'dati sil:
                    '
                    Dim nuovoArcGravitaSeSil As Integer
                    ' The SIL locals default to 0 and "". If abilitatoSILPL is off, saving resets
                    ' every stored SIL column to those defaults. For example, a row saved earlier
                    ' with arcGravitaSeSil 3 goes back to 0.
                    Dim nuovoArcFrequenzaFrSil As Integer
                    Dim nuovoArcProbabilitaPrSil As Integer
                    Dim nuovoArcEvitabilitaAvSil As Integer
                    Dim nuovoArcClasseClSil As Integer
                    Dim nuovoArcClasseClColoreSil As String
                    Dim nuovoArcClasseClDescrizioneSil As String
                    '
                    nuovoArcGravitaSeSil = 0
                    nuovoArcFrequenzaFrSil = 0
                    nuovoArcProbabilitaPrSil = 0
                    nuovoArcEvitabilitaAvSil = 0
                    nuovoArcClasseClSil = 0
                    nuovoArcClasseClColoreSil = ""
                    nuovoArcClasseClDescrizioneSil = ""
                    '
                    If (abilitatoSILPL = True) Then
                        nuovoArcGravitaSeSil = CType(cboGravitaIn.Value, Integer)
                        nuovoArcFrequenzaFrSil = CType(cboFrequenzaIn.Value, Integer)
                        nuovoArcProbabilitaPrSil = CType(cboProbabilitaIn.Value, Integer)
                        nuovoArcEvitabilitaAvSil = CType(cboEvitabilitaIn.Value, Integer)

                        Dim nuovoValoreClasseCl As Integer
                        nuovoValoreClasseCl = 0
                        If (Not (txtClasseIn.Text = "")) Then
                            nuovoValoreClasseCl = Integer.Parse(txtClasseIn.Text)
                        Else
                            nuovoValoreClasseCl = 0
                        End If
                        nuovoArcClasseClSil = nuovoValoreClasseCl

                        nuovoArcClasseClColoreSil = coloreIN
                        nuovoArcClasseClDescrizioneSil = descrizioneSIL
                    End If
                    '
                    If (Not (nuovoArcGravitaSeSil = RigaDaModificare.arcGravitaSeSil)) Then RigaDaModificare.arcGravitaSeSil = nuovoArcGravitaSeSil
                    ' Each SIL column is compared with the computed value and written only if it
                    ' differs.
                    If (Not (nuovoArcFrequenzaFrSil = RigaDaModificare.arcFrequenzaFrSil)) Then RigaDaModificare.arcFrequenzaFrSil = nuovoArcFrequenzaFrSil
                    If (Not (nuovoArcProbabilitaPrSil = RigaDaModificare.arcProbabilitaPrSil)) Then RigaDaModificare.arcProbabilitaPrSil = nuovoArcProbabilitaPrSil
                    If (Not (nuovoArcEvitabilitaAvSil = RigaDaModificare.arcEvitabilitaAvSil)) Then RigaDaModificare.arcEvitabilitaAvSil = nuovoArcEvitabilitaAvSil
                    If (Not (nuovoArcClasseClSil = RigaDaModificare.arcClasseClSil)) Then RigaDaModificare.arcClasseClSil = nuovoArcClasseClSil
                    If (Not (nuovoArcClasseClColoreSil = RigaDaModificare.arcClasseClColoreSil)) Then RigaDaModificare.arcClasseClColoreSil = nuovoArcClasseClColoreSil
                    If (Not (nuovoArcClasseClDescrizioneSil = RigaDaModificare.arcClasseClDescrizioneSil)) Then RigaDaModificare.arcClasseClDescrizioneSil = nuovoArcClasseClDescrizioneSil
                    '
                    'dati pl:
                    '
                    Dim nuovoArcGravitaSePl As Integer
                    ' The PL locals follow the SIL pattern, so turning abilitatoSILPL off also
                    ' clears the stored PL values.
                    Dim nuovoArcFrequenzaFrPl As Integer
                    Dim nuovoArcProbabilitaPrPl As Integer
                    Dim nuovoArcEvitabilitaAvPl As Integer
                    Dim nuovoArcClasseClPl As Integer
                    Dim nuovoArcClasseClColorePl As String
                    Dim nuovoArcClasseClDescrizionePl As String
                    '
                    nuovoArcGravitaSePl = 0
                    nuovoArcFrequenzaFrPl = 0
                    nuovoArcProbabilitaPrPl = 0
                    nuovoArcEvitabilitaAvPl = 0
                    nuovoArcClasseClPl = 0
                    nuovoArcClasseClColorePl = ""
                    nuovoArcClasseClDescrizionePl = ""
                    '
                    If (abilitatoSILPL = True) Then
                        nuovoArcGravitaSePl = CType(cboGravitaIn.Value, Integer)
                        nuovoArcFrequenzaFrPl = CType(cboFrequenzaIn.Value, Integer)
                        nuovoArcProbabilitaPrPl = CType(cboProbabilitaIn.Value, Integer)
                        nuovoArcEvitabilitaAvPl = CType(cboEvitabilitaIn.Value, Integer)

                        Dim nuovoValoreClasseCl As Integer
                        nuovoValoreClasseCl = 0
                        If (Not (txtClasseIn.Text = "")) Then
                            nuovoValoreClasseCl = Integer.Parse(txtClasseIn.Text)
                        Else
                            nuovoValoreClasseCl = 0
                        End If
                        nuovoArcClasseClPl = nuovoValoreClasseCl

                        nuovoArcClasseClColorePl = coloreIN
                        nuovoArcClasseClDescrizionePl = descrizionePL
                    End If
                    '
                    If (Not (nuovoArcGravitaSePl = RigaDaModificare.arcGravitaSePl)) Then RigaDaModificare.arcGravitaSePl = nuovoArcGravitaSePl
                    If (Not (nuovoArcFrequenzaFrPl = RigaDaModificare.arcFrequenzaFrPl)) Then RigaDaModificare.arcFrequenzaFrPl = nuovoArcFrequenzaFrPl
                    If (Not (nuovoArcProbabilitaPrPl = RigaDaModificare.arcProbabilitaPrPl)) Then RigaDaModificare.arcProbabilitaPrPl = nuovoArcProbabilitaPrPl
                    If (Not (nuovoArcEvitabilitaAvPl = RigaDaModificare.arcEvitabilitaAvPl)) Then RigaDaModificare.arcEvitabilitaAvPl = nuovoArcEvitabilitaAvPl
                    If (Not (nuovoArcClasseClPl = RigaDaModificare.arcClasseClPl)) Then RigaDaModificare.arcClasseClPl = nuovoArcClasseClPl
                    If (Not (nuovoArcClasseClColorePl = RigaDaModificare.arcClasseClColorePl)) Then RigaDaModificare.arcClasseClColorePl = nuovoArcClasseClColorePl
                    If (Not (nuovoArcClasseClDescrizionePl = RigaDaModificare.arcClasseClDescrizionePl)) Then RigaDaModificare.arcClasseClDescrizionePl = nuovoArcClasseClDescrizionePl

                    'sistemo note messe a 0 dai processi automatici:
                    If (RigaDaModificare.IsarcNoteNull = True) Then RigaDaModificare.arcNote = ""
                    ' Only null note columns are touched. A non-null note or note number keeps its
                    ' current value.
                    If (RigaDaModificare.IsarcNoteNumNull = True) Then RigaDaModificare.arcNoteNum = 0

                End If

                ' Unlike the insert, this Update has no rollback. If it throws, the modified
                ' columns stay pending in the DataSet and the form stays open.
                ClassMain.dlSalvataggio.daArCriticita.Update(ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita)
                ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita.AcceptChanges()

            End If

            ' Reached only when every step above succeeded, whether that was an insert, an edit,
            ' or a key that was not found.
            Me.Close()

        Catch ex As Exception
            ' The full exception text, including the stack, is shown with the application's
            ' display name as the caption.
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub cboLocazionePericolo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLocazionePericolo.SelectedIndexChanged
        ' The saved location is read from txtLocazionePericolo, so choosing an entry overwrites
        ' whatever was typed there, and the text can still be edited afterwards.
        txtLocazionePericolo.Text = cboLocazionePericolo.Text
    End Sub

    Private Sub btnMoPiu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoPiu.Click
        AggiungiModelli()
    End Sub

    Private Sub btnMoMeno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoMeno.Click
        EliminaModelli()
    End Sub

    Private Sub btnSfoglia1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSfoglia1.Click
        Dim StrPercImm As String = ""
        ' Cancelling the dialog returns an empty string, which leaves the path box and the
        ' name box as they are. Cancelling therefore keeps the image.
        StrPercImm = ApriFileImmagine1()
        If (StrPercImm = "") Then Exit Sub
        txtImmagine1.Text = StrPercImm
        ' ScorporaFilePercorso derives the name-box text from the chosen path. SalvaDati checks
        ' that name box before it keeps the path from txtImmagine1.
        nomeImmagine1 = ClassMain.ScorporaFilePercorso(StrPercImm, 0)
        txtImmagine_1.Text = nomeImmagine1
    End Sub

    ''' <summary>
    ''' Opens a file dialog for the first image and returns the chosen full path. It returns "" when
    ''' the user cancels or the dialog throws.
    ''' </summary>
    Private Function ApriFileImmagine1() As String
        Dim strPercorsoIm As String = ""

        Try
            Using fileApriIm As New OpenFileDialog
            fileApriIm.Title = "Seleziona immagine..."
            fileApriIm.Filter = "Tutti i files (*.*)|*.*"
            fileApriIm.FilterIndex = 0
            fileApriIm.RestoreDirectory = True
            fileApriIm.CheckFileExists = True
            fileApriIm.CheckPathExists = True
            ' ridriga1 is set by cboRid1_SelectedIndexChanged, so the dialog starts in the folder
            ' part of the chosen reduction entry.
            fileApriIm.InitialDirectory = ridriga1
            fileApriIm.FileName = Nothing
            ' Only an OK result changes the return value, so any other dialog result gives "".
            If (fileApriIm.ShowDialog = DialogResult.OK) Then
                strPercorsoIm = fileApriIm.FileName
            End If
            End Using
        Catch ex As Exception
            ' An exception gives the same "" as a cancel, so the caller treats it as no selection.
            strPercorsoIm = ""
        End Try

        Return strPercorsoIm
    End Function

    ''' <summary>
    ''' Same as ApriFileImmagine1, but the dialog starts from ridriga2.
    ''' </summary>
    Private Function ApriFileImmagine2() As String
        Dim strPercorsoIm As String = ""

        Try
            Using fileApriIm As New OpenFileDialog
            fileApriIm.Title = "Seleziona immagine..."
            fileApriIm.Filter = "Tutti i files (*.*)|*.*"
            fileApriIm.FilterIndex = 0
            fileApriIm.RestoreDirectory = True
            fileApriIm.CheckFileExists = True
            fileApriIm.CheckPathExists = True
            fileApriIm.InitialDirectory = ridriga2
            fileApriIm.FileName = Nothing
            If (fileApriIm.ShowDialog = DialogResult.OK) Then
                strPercorsoIm = fileApriIm.FileName
            End If
            End Using
        Catch ex As Exception
            strPercorsoIm = ""
        End Try

        Return strPercorsoIm
    End Function

    ''' <summary>
    ''' Same as ApriFileImmagine1, but the dialog starts from ridriga3.
    ''' </summary>
    Private Function ApriFileImmagine3() As String
        Dim strPercorsoIm As String = ""

        Try
            Using fileApriIm As New OpenFileDialog
            fileApriIm.Title = "Seleziona immagine..."
            fileApriIm.Filter = "Tutti i files (*.*)|*.*"
            fileApriIm.FilterIndex = 0
            fileApriIm.RestoreDirectory = True
            fileApriIm.CheckFileExists = True
            fileApriIm.CheckPathExists = True
            fileApriIm.InitialDirectory = ridriga3
            fileApriIm.FileName = Nothing
            If (fileApriIm.ShowDialog = DialogResult.OK) Then
                strPercorsoIm = fileApriIm.FileName
            End If
            End Using
        Catch ex As Exception
            strPercorsoIm = ""
        End Try

        Return strPercorsoIm
    End Function

    Private Sub btnSfoglia2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSfoglia2.Click
        Dim StrPercImm As String = ""
        ' A cancel here also keeps both boxes for the second image.
        StrPercImm = ApriFileImmagine2()
        If (StrPercImm = "") Then Exit Sub
        txtImmagine2.Text = StrPercImm
        ' Stores the path in txtImmagine2 and the derived name in nomeImmagine2 and txtImmagine_2,
        ' just as for the first image.
        nomeImmagine2 = ClassMain.ScorporaFilePercorso(StrPercImm, 0)
        txtImmagine_2.Text = nomeImmagine2
    End Sub

    Private Sub btnSfoglia3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSfoglia3.Click
        Dim StrPercImm As String = ""
        ' A cancel here also keeps both boxes for the third image.
        StrPercImm = ApriFileImmagine3()
        If (StrPercImm = "") Then Exit Sub
        txtImmagine3.Text = StrPercImm
        ' Stores the path in txtImmagine3 and the derived name in nomeImmagine3 and txtImmagine_3.
        nomeImmagine3 = ClassMain.ScorporaFilePercorso(StrPercImm, 0)
        txtImmagine_3.Text = nomeImmagine3
    End Sub

    Private Sub btnPTPiu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPTPiu.Click
        AggiungiPitt()
    End Sub

    ''' <summary>
    ''' Clears AppStato.legPitt, shows FrmEditLegPitt modally, then reads legPitt back. An empty
    ''' value means nothing is added, and any exception is swallowed silently.
    ''' </summary>
    Private Sub AggiungiPitt()
        Try

            '
            ClassMain.AppStato.legPitt = ""
            '
            Dim frmELPitt As New FrmEditLegPitt
            '
            frmELPitt.ShowDialog()
            '
            If (Not (ClassMain.AppStato.legPitt = "")) Then
                If (testoPittogrammi = "") Then
                    testoPittogrammi = ClassMain.AppStato.legPitt
                Else
                    ' The new entry goes on a new line after a space. For example, "A" plus "B"
                    ' gives "A " & NewLine & "B", so earlier lines keep a trailing space.
                    testoPittogrammi = testoPittogrammi & " " & Environment.NewLine & ClassMain.AppStato.legPitt
                End If
                PopolaPitt(testoPittogrammi)
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes the pictogram at the first selected list position from testoPittogrammi and then
    ''' refreshes the list through PopolaPitt. It relies on list position N matching line N of the
    ''' string.
    ''' </summary>
    Private Sub EliminaPitt()
        Dim vpitt() As String
        Dim intIndiceDaEliminare As Integer
        Dim intIndiceCorrente As Integer

        Try

            'eliminazione in lsvpittogrammi:
            If (Not (lsvPittogrammi.SelectedIndices Is Nothing)) AndAlso (lsvPittogrammi.SelectedIndices.Count > 0) Then
                ' Only the first selected index is removed, even if several items are selected.
                intIndiceDaEliminare = lsvPittogrammi.SelectedIndices(0)

                '
                'elimino dalla stringa
                '
                vpitt = Regex.Split(testoPittogrammi, Environment.NewLine)
                ' The string was split on Environment.NewLine, which contains no regex
                ' metacharacters, and is now rebuilt from empty using only the lines that are
                ' kept.
                testoPittogrammi = ""
                '
                For intIndiceCorrente = 0 To vpitt.Length - 1
                    If (Not (intIndiceCorrente = intIndiceDaEliminare)) Then
                        ' Both branches join the same way, adding NewLine only between kept lines.
                        ' For example, "A " & NewLine & "B " & NewLine & "C" with index 1 removed
                        ' becomes "A " & NewLine & "C", keeping the trailing spaces.
                        If (intIndiceCorrente = vpitt.Length - 1) Then
                            'ultimo - no A capo:
                            If (testoPittogrammi = "") Then
                                testoPittogrammi = vpitt(intIndiceCorrente)
                            Else
                                testoPittogrammi = testoPittogrammi & Environment.NewLine & vpitt(intIndiceCorrente)
                            End If
                        Else
                            If (testoPittogrammi = "") Then
                                testoPittogrammi = vpitt(intIndiceCorrente)
                            Else
                                testoPittogrammi = testoPittogrammi & Environment.NewLine & vpitt(intIndiceCorrente)
                            End If
                        End If
                    End If
                Next
                ' PopolaPitt redraws the list from the rebuilt string. If nothing is selected,
                ' neither the string nor the list changes.
                PopolaPitt(testoPittogrammi)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPTMeno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPTMeno.Click
        EliminaPitt()
    End Sub

    Private Sub cboRid1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRid1.SelectedIndexChanged
        ' ridriga1 becomes the start folder for ApriFileImmagine1. When the text contains the
        ' separator (a space, 30 dashes and a space, 32 characters in all), only the part after it
        ' is kept.
        ridriga1 = cboRid1.Text
        Dim indice As Integer = 0
        indice = InStr(ridriga1, " ------------------------------ ")
        If (indice > 0) Then
            ' InStr is 1-based, so indice + 32 is the first character after the separator. For
            ' "Nome ------------------------------ C:\img", indice is 5, and Mid from 37 returns
            ' "C:\img".
            ridriga1 = Mid(ridriga1, indice + 32, Len(ridriga1))
        End If
    End Sub

    Private Sub cboRid2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRid2.SelectedIndexChanged
        ' Same extraction as for cboRid1, feeding ridriga2 for ApriFileImmagine2.
        ridriga2 = cboRid2.Text
        Dim indice As Integer = 0
        indice = InStr(ridriga2, " ------------------------------ ")
        If (indice > 0) Then
            ridriga2 = Mid(ridriga2, indice + 32, Len(ridriga2))
        End If
    End Sub

    Private Sub cboRid3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRid3.SelectedIndexChanged
        ' Same extraction as for cboRid1, feeding ridriga3 for ApriFileImmagine3.
        ridriga3 = cboRid3.Text
        Dim indice As Integer = 0
        indice = InStr(ridriga3, " ------------------------------ ")
        If (indice > 0) Then
            ridriga3 = Mid(ridriga3, indice + 32, Len(ridriga3))
        End If
    End Sub

End Class
