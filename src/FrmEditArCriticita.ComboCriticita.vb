' Fills the lookup tables in dsCriticita with fixed code and description rows, then binds them to
' the hazard combo and to two parallel sets of risk combos, In and Out, which share the same
' tables. It also uses the PAR_SILPL module variable to decide whether the current element
' qualifies for SIL/PL. It manages the class grid, which is 20 In labels and 20 Out labels.
' CalcolaGraficoClasse computes the In half, then the Out half, then writes the In text into the
' Out labels; the reset methods clear those labels and the module fields that go with them.
Imports System.Drawing.Drawing2D
Imports Infragistics.Win.UltraWinGrid

Imports RegSw.eReg


Partial Public Class FrmEditArCriticita
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows are appended to the dsCriticita tables, not replaced, so a second call would add every
    ''' code again; the form's Load runs it once, before CaricaDati. Criticita is set to 0 and never
    ''' changed here, so every If block below runs.
    ''' </summary>
    Private Sub PopolaComboCriticita()

        Dim Criticita As Integer = 0

        If Criticita = 0 Then
            Dim Row As XLookUp.PericoliRow
            Dim i As Integer
            ' Codes 0 to 10 each get a description of the form "code - name": i = 2 gives
            ' perCodice 2 and "2 - Elettrico", while code 0 has nothing after its prefix, "0 - ".
            For i = 0 To 10
                Row = dsCriticita.Pericoli.NewPericoliRow
                Row.perCodice = i
                Select Case i
                    Case 0
                        Row.perDescrizione = i.ToString & " - "
                    Case 1
                        Row.perDescrizione = i.ToString & " - Meccanico"
                    Case 2
                        Row.perDescrizione = i.ToString & " - Elettrico"
                    Case 3
                        Row.perDescrizione = i.ToString & " - Termico"
                    Case 4
                        Row.perDescrizione = i.ToString & " - Rumore"
                    Case 5
                        Row.perDescrizione = i.ToString & " - Vibrazioni"
                    Case 6
                        Row.perDescrizione = i.ToString & " - Radiazioni"
                    Case 7
                        Row.perDescrizione = i.ToString & " - Materiali/Sostanze"
                    Case 8
                        Row.perDescrizione = i.ToString & " - Ergonomia"
                    Case 9
                        Row.perDescrizione = i.ToString & " - Ambientale"
                    Case 10
                        Row.perDescrizione = i.ToString & " - Combinazione dei pericoli da 1 a 9"
                End Select
                ' Each row is added as soon as it is filled, so the Pericoli rows follow ascending
                ' code order.
                dsCriticita.Pericoli.AddPericoliRow(Row)
            Next
        End If


        ' Gravita gets codes 0 to 4, one block per code; as in Pericoli, code 0 carries only the
        ' "0 - " prefix.
        If Criticita = 0 Then
            Dim Row As XLookUp.GravitaRow
            Row = dsCriticita.Gravita.NewGravitaRow
            Row.graCodice = 0
            Row.graDescrizione = "0 - "
            dsCriticita.Gravita.AddGravitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.GravitaRow
            Row = dsCriticita.Gravita.NewGravitaRow
            Row.graCodice = 1
            Row.graDescrizione = "1 - Reversibile, pronto soccorso"
            dsCriticita.Gravita.AddGravitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.GravitaRow
            Row = dsCriticita.Gravita.NewGravitaRow
            Row.graCodice = 2
            Row.graDescrizione = "2 - Reversibile, cure mediche"
            dsCriticita.Gravita.AddGravitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.GravitaRow
            Row = dsCriticita.Gravita.NewGravitaRow
            Row.graCodice = 3
            Row.graDescrizione = "3 - Permanente, perdita di dita"
            dsCriticita.Gravita.AddGravitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.GravitaRow
            Row = dsCriticita.Gravita.NewGravitaRow
            Row.graCodice = 4
            Row.graDescrizione = "4 - Morte, perdita di un occhio o di un braccio"
            dsCriticita.Gravita.AddGravitaRow(Row)
        End If

        ' Frequenza has codes 0, 2, 3, 4 and 5 and no code 1, so a value of 1 has no row to
        ' display; its descriptions are the bare numbers, with no text after them.
        If Criticita = 0 Then
            Dim Row As XLookUp.FrequenzaRow
            Row = dsCriticita.Frequenza.NewFrequenzaRow
            Row.freCodice = 0
            Row.freDescrizione = "0"
            dsCriticita.Frequenza.AddFrequenzaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.FrequenzaRow
            Row = dsCriticita.Frequenza.NewFrequenzaRow
            Row.freCodice = 2
            Row.freDescrizione = "2"
            dsCriticita.Frequenza.AddFrequenzaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.FrequenzaRow
            Row = dsCriticita.Frequenza.NewFrequenzaRow
            Row.freCodice = 3
            Row.freDescrizione = "3"
            dsCriticita.Frequenza.AddFrequenzaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.FrequenzaRow
            Row = dsCriticita.Frequenza.NewFrequenzaRow
            Row.freCodice = 4
            Row.freDescrizione = "4"
            dsCriticita.Frequenza.AddFrequenzaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.FrequenzaRow
            Row = dsCriticita.Frequenza.NewFrequenzaRow
            Row.freCodice = 5
            Row.freDescrizione = "5"
            dsCriticita.Frequenza.AddFrequenzaRow(Row)
        End If

        ' Probabilita covers the full run 0 to 5, each with a "code - text" description.
        If Criticita = 0 Then
            Dim Row As XLookUp.ProbabilitaRow
            Row = dsCriticita.Probabilita.NewProbabilitaRow
            Row.proCodice = 0
            Row.proDescrizione = "0 - "
            dsCriticita.Probabilita.AddProbabilitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.ProbabilitaRow
            Row = dsCriticita.Probabilita.NewProbabilitaRow
            Row.proCodice = 1
            Row.proDescrizione = "1 - Trascurabile"
            dsCriticita.Probabilita.AddProbabilitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.ProbabilitaRow
            Row = dsCriticita.Probabilita.NewProbabilitaRow
            Row.proCodice = 2
            Row.proDescrizione = "2 - Raro"
            dsCriticita.Probabilita.AddProbabilitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.ProbabilitaRow
            Row = dsCriticita.Probabilita.NewProbabilitaRow
            Row.proCodice = 3
            Row.proDescrizione = "3 - Possibile"
            dsCriticita.Probabilita.AddProbabilitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.ProbabilitaRow
            Row = dsCriticita.Probabilita.NewProbabilitaRow
            Row.proCodice = 4
            Row.proDescrizione = "4 - Probabile"
            dsCriticita.Probabilita.AddProbabilitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.ProbabilitaRow
            Row = dsCriticita.Probabilita.NewProbabilitaRow
            Row.proCodice = 5
            Row.proDescrizione = "5 - Comune"
            dsCriticita.Probabilita.AddProbabilitaRow(Row)
        End If

        ' Evitabilita has only codes 0, 1, 3 and 5; values 2 and 4 have no row.
        If Criticita = 0 Then
            Dim Row As XLookUp.EvitabilitaRow
            Row = dsCriticita.Evitabilita.NewEvitabilitaRow
            Row.eviCodice = 0
            Row.eviDescrizione = "0 - "
            dsCriticita.Evitabilita.AddEvitabilitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.EvitabilitaRow
            Row = dsCriticita.Evitabilita.NewEvitabilitaRow
            Row.eviCodice = 1
            Row.eviDescrizione = "1 - Probabile"
            dsCriticita.Evitabilita.AddEvitabilitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.EvitabilitaRow
            Row = dsCriticita.Evitabilita.NewEvitabilitaRow
            Row.eviCodice = 3
            Row.eviDescrizione = "3 - Possibile"
            dsCriticita.Evitabilita.AddEvitabilitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.EvitabilitaRow
            Row = dsCriticita.Evitabilita.NewEvitabilitaRow
            Row.eviCodice = 5
            Row.eviDescrizione = "5 - Impossibile"
            dsCriticita.Evitabilita.AddEvitabilitaRow(Row)
        End If

        ' TipologiaCriticita code 0 has a single space as its description, and codes 1 to 3 carry
        ' text without a numeric prefix.
        If Criticita = 0 Then
            Dim Row As XLookUp.TipologiaCriticitaRow
            Row = dsCriticita.TipologiaCriticita.NewTipologiaCriticitaRow
            Row.tipCodice = 0
            Row.tipDescrizione = " "
            dsCriticita.TipologiaCriticita.AddTipologiaCriticitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.TipologiaCriticitaRow
            Row = dsCriticita.TipologiaCriticita.NewTipologiaCriticitaRow
            Row.tipCodice = 1
            Row.tipDescrizione = "Determinazione pre-rischio"
            dsCriticita.TipologiaCriticita.AddTipologiaCriticitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.TipologiaCriticitaRow
            Row = dsCriticita.TipologiaCriticita.NewTipologiaCriticitaRow
            Row.tipCodice = 2
            Row.tipDescrizione = "Determinazione rischio intermedio"
            dsCriticita.TipologiaCriticita.AddTipologiaCriticitaRow(Row)
        End If

        If Criticita = 0 Then
            Dim Row As XLookUp.TipologiaCriticitaRow
            Row = dsCriticita.TipologiaCriticita.NewTipologiaCriticitaRow
            Row.tipCodice = 3
            Row.tipDescrizione = "Seguito alla determinazione di rischio"
            dsCriticita.TipologiaCriticita.AddTipologiaCriticitaRow(Row)
        End If


        ' Each combo displays the description column and exposes the code column as its value, so
        ' values read from or set on these combos are the numeric codes added above.
        cboPerNo.DataSource = dsCriticita.Pericoli
        cboPerNo.ValueMember = "perCodice"
        cboPerNo.DisplayMember = "perDescrizione"

        cboGravitaIn.DataSource = dsCriticita.Gravita
        cboGravitaIn.ValueMember = "graCodice"
        cboGravitaIn.DisplayMember = "graDescrizione"
        cboFrequenzaIn.DataSource = dsCriticita.Frequenza
        cboFrequenzaIn.ValueMember = "freCodice"
        cboFrequenzaIn.DisplayMember = "freDescrizione"
        cboProbabilitaIn.DataSource = dsCriticita.Probabilita
        cboProbabilitaIn.ValueMember = "proCodice"
        cboProbabilitaIn.DisplayMember = "proDescrizione"
        cboEvitabilitaIn.DataSource = dsCriticita.Evitabilita
        cboEvitabilitaIn.ValueMember = "eviCodice"
        cboEvitabilitaIn.DisplayMember = "eviDescrizione"

        ' The Out combos are bound to the same DataTable objects as the In combos, so the rows
        ' added above serve both sets without being added twice.
        cboGravitaOut.DataSource = dsCriticita.Gravita
        cboGravitaOut.ValueMember = "graCodice"
        cboGravitaOut.DisplayMember = "graDescrizione"
        cboFrequenzaOut.DataSource = dsCriticita.Frequenza
        cboFrequenzaOut.ValueMember = "freCodice"
        cboFrequenzaOut.DisplayMember = "freDescrizione"
        cboProbabilitaOut.DataSource = dsCriticita.Probabilita
        cboProbabilitaOut.ValueMember = "proCodice"
        cboProbabilitaOut.DisplayMember = "proDescrizione"
        cboEvitabilitaOut.DataSource = dsCriticita.Evitabilita
        cboEvitabilitaOut.ValueMember = "eviCodice"
        cboEvitabilitaOut.DisplayMember = "eviDescrizione"


    End Sub

#Region "grafico classe di rischio"

    ''' <summary>
    ''' Sets abilitatoSILPL to True only when ElementoSelezionato.eleComma equals one of the
    ''' comma-separated entries in the PAR_SILPL value. The comparison is exact, with no trimming:
    ''' with "A,B" the value "B" matches, but with "A, B" only " B" would. A missing variable leaves
    ''' the flag False, and any exception, for example when ElementoSelezionato is Nothing, also
    ''' ends with False.
    ''' </summary>
    Private Sub ControlloAbilitazioneSILPL()
        Dim elencozone As String
        Dim zona As String()
        Dim dr As XModulo.VariabiliRow
        Dim tr1 As Integer
        Try
            ' Cleared first, so a True left from an earlier call cannot survive an unmatched or
            ' failed lookup.
            abilitatoSILPL = False
            dr = dlModulo.dsModulo.Variabili.FindByvarVariabile("PAR_SILPL")
            If Not dr Is Nothing Then
                elencozone = dr.varValore
                zona = elencozone.Split(","c)
                ' The loop does not stop at the first match; later entries can only set the flag
                ' to True again.
                For tr1 = 0 To zona.Length - 1
                    If ElementoSelezionato.eleComma = zona(tr1) Then
                        abilitatoSILPL = True
                    End If
                Next
            End If
        Catch ex As Exception
            abilitatoSILPL = False
        End Try
    End Sub

    ''' <summary>
    ''' Clears both halves of the class grid; only the In half also clears descrizioneSIL and
    ''' descrizionePL.
    ''' </summary>
    Private Sub ResetGraficoClasse()
        Call ResetGraficoClasseIn()
        Call ResetGraficoClasseOut()
    End Sub

    ''' <summary>
    ''' Empties all 20 In labels (rows 1 to 4, each with the suffixes 34, 57, 810, 1113 and 1415)
    ''' plus labelIN and coloreIN. btnSILPL_Click hands labelIN to AppStato, so after a reset that
    ''' dialog gets an empty string until the grid is computed again.
    ''' </summary>
    Private Sub ResetGraficoClasseIn()

        in_lbl1_34.Text = ""
        in_lbl1_57.Text = ""
        in_lbl1_810.Text = ""
        in_lbl1_1113.Text = ""
        in_lbl1_1415.Text = ""
        in_lbl2_34.Text = ""
        in_lbl2_57.Text = ""
        in_lbl2_810.Text = ""
        in_lbl2_1113.Text = ""
        in_lbl2_1415.Text = ""
        in_lbl3_34.Text = ""
        in_lbl3_57.Text = ""
        in_lbl3_810.Text = ""
        in_lbl3_1113.Text = ""
        in_lbl3_1415.Text = ""
        in_lbl4_34.Text = ""
        in_lbl4_57.Text = ""
        in_lbl4_810.Text = ""
        in_lbl4_1113.Text = ""
        in_lbl4_1415.Text = ""

        labelIN = ""
        coloreIN = ""

        descrizioneSIL = ""
        descrizionePL = ""

    End Sub

    ''' <summary>
    ''' The Out counterpart of ResetGraficoClasseIn; it clears labelOUT and coloreOUT but leaves the
    ''' SIL/PL descriptions unchanged.
    ''' </summary>
    Private Sub ResetGraficoClasseOut()

        out_lbl1_34.Text = ""
        out_lbl1_57.Text = ""
        out_lbl1_810.Text = ""
        out_lbl1_1113.Text = ""
        out_lbl1_1415.Text = ""
        out_lbl2_34.Text = ""
        out_lbl2_57.Text = ""
        out_lbl2_810.Text = ""
        out_lbl2_1113.Text = ""
        out_lbl2_1415.Text = ""
        out_lbl3_34.Text = ""
        out_lbl3_57.Text = ""
        out_lbl3_810.Text = ""
        out_lbl3_1113.Text = ""
        out_lbl3_1415.Text = ""
        out_lbl4_34.Text = ""
        out_lbl4_57.Text = ""
        out_lbl4_810.Text = ""
        out_lbl4_1113.Text = ""
        out_lbl4_1415.Text = ""

        labelOUT = ""
        coloreOUT = ""

    End Sub

    ''' <summary>
    ''' Every In and Out combo ValueChanged handler calls this. The order matters: both halves are
    ''' computed before MergeVisualizzazioneGraficiInOut, because the merge reads the In labels and
    ''' writes into the Out labels.
    ''' </summary>
    Private Sub CalcolaGraficoClasse()

        Call CalcolaGraficoClasseIn()
        Call CalcolaGraficoClasseOut()

        Call MergeVisualizzazioneGraficiInOut()

    End Sub

    ''' <summary>
    ''' Each Out label ends up with its In label's text in front of its own, so one cell can show
    ''' both markers: In "X" and Out "Y" give "XY". The In labels are left as they were. Because the
    ''' merge builds on whatever the Out labels already hold, running it twice without recomputing
    ''' the Out half would repeat the In text.
    ''' </summary>
    Private Sub MergeVisualizzazioneGraficiInOut()

        out_lbl1_34.Text = in_lbl1_34.Text & out_lbl1_34.Text
        out_lbl1_57.Text = in_lbl1_57.Text & out_lbl1_57.Text
        out_lbl1_810.Text = in_lbl1_810.Text & out_lbl1_810.Text
        out_lbl1_1113.Text = in_lbl1_1113.Text & out_lbl1_1113.Text
        out_lbl1_1415.Text = in_lbl1_1415.Text & out_lbl1_1415.Text
        out_lbl2_34.Text = in_lbl2_34.Text & out_lbl2_34.Text
        out_lbl2_57.Text = in_lbl2_57.Text & out_lbl2_57.Text
        out_lbl2_810.Text = in_lbl2_810.Text & out_lbl2_810.Text
        out_lbl2_1113.Text = in_lbl2_1113.Text & out_lbl2_1113.Text
        out_lbl2_1415.Text = in_lbl2_1415.Text & out_lbl2_1415.Text
        out_lbl3_34.Text = in_lbl3_34.Text & out_lbl3_34.Text
        out_lbl3_57.Text = in_lbl3_57.Text & out_lbl3_57.Text
        out_lbl3_810.Text = in_lbl3_810.Text & out_lbl3_810.Text
        out_lbl3_1113.Text = in_lbl3_1113.Text & out_lbl3_1113.Text
        out_lbl3_1415.Text = in_lbl3_1415.Text & out_lbl3_1415.Text
        out_lbl4_34.Text = in_lbl4_34.Text & out_lbl4_34.Text
        out_lbl4_57.Text = in_lbl4_57.Text & out_lbl4_57.Text
        out_lbl4_810.Text = in_lbl4_810.Text & out_lbl4_810.Text
        out_lbl4_1113.Text = in_lbl4_1113.Text & out_lbl4_1113.Text
        out_lbl4_1415.Text = in_lbl4_1415.Text & out_lbl4_1415.Text
    End Sub

#End Region


End Class
