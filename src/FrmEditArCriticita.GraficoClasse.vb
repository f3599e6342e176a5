' Works out a risk class for an "In" and an "Out" state by adding three combo values, then marks
' one cell of a severity-by-class label grid and stores the chosen label name and colour in form
' fields; only the "In" side also stores SIL and PL descriptions. It also fills combos from
' dataset tables loaded through the ClassMain.dlSalvataggio adapters, or from a fixed list. It
' keeps the exposed-persons list as the newline-separated string testoPersoneEsposte, which is the
' single source the ListView is rebuilt from after every add or delete. The models list is shown
' in the same way.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win

Partial Public Class FrmEditArCriticita
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the four "In" combos into one grid cell: the row comes from the severity (grav) and
    ''' the column from the class sum (classe). That cell's label gets the text "I", and its name
    ''' goes to labelIN. The colour and the SIL/PL descriptions are written only for the cells
    ''' listed below; every other cell leaves those fields as they were before the call.
    ''' </summary>
    Private Sub CalcolaGraficoClasseIn()
        ' The method never clears a label itself, so removing an earlier "I" marker depends on
        ' ResetGraficoClasseIn running before any cell is marked.
        ResetGraficoClasseIn()

        Dim freq As Integer = 0
        Dim prob As Integer = 0
        Dim evit As Integer = 0
        Dim grav As Integer = 0
        Dim classe As Integer = 0

        ' CInt turns a Value of Nothing into 0. A value that cannot be converted throws, and with
        ' no Try here the exception reaches the caller before any label is touched.
        freq = CInt(cboFrequenzaIn.Value)
        prob = CInt(cboProbabilitaIn.Value)
        evit = CInt(cboEvitabilitaIn.Value)
        grav = CInt(cboGravitaIn.Value)

        ' Example: frequency 4, probability 3 and avoidability 5 give classe 12. Only sums from 3
        ' to 15 mark a cell; any other sum, such as 0 when every combo is empty, leaves the grid
        ' unmarked.
        classe = freq + prob + evit

        ' The sum is shown even when it falls outside 3..15, or the severity is outside 1..4, and
        ' so no cell is marked.
        txtClasseIn.Text = classe.ToString

        ' Severity picks the grid row. A value of 0, or any value other than 1 to 4, matches no
        ' branch that does work, so nothing is marked and labelIN keeps its previous value.
        Select Case grav
            Case 0
        '-------------------------------------------------------------------------------------------------
            Case 1
                ' Columns group the sums as 3-4, 5-7, 8-10, 11-13 and 14-15, and the label name
                ' suffix spells out the range (lbl1_34, lbl1_57, lbl1_810, lbl1_1113, lbl1_1415).
                Select Case classe
                    ' In severity row 1, sums 3 to 10 mark a cell but set no colour and no SIL/PL
                    ' description.
                    Case 3
                        in_lbl1_34.Text = "I"
                        labelIN = "lbl1_34"
                    Case 4
                        in_lbl1_34.Text = "I"
                        labelIN = "lbl1_34"
                    Case 5
                        in_lbl1_57.Text = "I"
                        labelIN = "lbl1_57"
                    Case 6
                        in_lbl1_57.Text = "I"
                        labelIN = "lbl1_57"
                    Case 7
                        in_lbl1_57.Text = "I"
                        labelIN = "lbl1_57"
                    Case 8
                        in_lbl1_810.Text = "I"
                        labelIN = "lbl1_810"
                    Case 9
                        in_lbl1_810.Text = "I"
                        labelIN = "lbl1_810"
                    Case 10
                        in_lbl1_810.Text = "I"
                        labelIN = "lbl1_810"
                    ' In row 1, sums 11-13 are the first cells given a colour: GIALLO, with "+
                    ' MIS" and PL "a".
                    Case 11
                        in_lbl1_1113.Text = "I"
                        labelIN = "lbl1_1113"
                        coloreIN = "GIALLO"
                        descrizioneSIL = "+ MIS"
                        descrizionePL = "a"
                    Case 12
                        in_lbl1_1113.Text = "I"
                        labelIN = "lbl1_1113"
                        coloreIN = "GIALLO"
                        descrizioneSIL = "+ MIS"
                        descrizionePL = "a"
                    Case 13
                        in_lbl1_1113.Text = "I"
                        labelIN = "lbl1_1113"
                        coloreIN = "GIALLO"
                        descrizioneSIL = "+ MIS"
                        descrizionePL = "a"
                    ' Sums 14-15 in row 1 move up to ARANCIO, "SIL 1" and PL "b/c".
                    Case 14
                        in_lbl1_1415.Text = "I"
                        labelIN = "lbl1_1415"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 1"
                        descrizionePL = "b/c"
                    Case 15
                        in_lbl1_1415.Text = "I"
                        labelIN = "lbl1_1415"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 1"
                        descrizionePL = "b/c"
                End Select
        '-------------------------------------------------------------------------------------------------
            Case 2
                ' Row 2 is row 1 shifted one column to the left: yellow starts at sum 8, "SIL 1"
                ' b/c covers 11-13, and 14-15 reach "SIL 2" d.
                Select Case classe
                    Case 3
                        in_lbl2_34.Text = "I"
                        labelIN = "lbl2_34"
                    Case 4
                        in_lbl2_34.Text = "I"
                        labelIN = "lbl2_34"
                    Case 5
                        in_lbl2_57.Text = "I"
                        labelIN = "lbl2_57"
                    Case 6
                        in_lbl2_57.Text = "I"
                        labelIN = "lbl2_57"
                    Case 7
                        in_lbl2_57.Text = "I"
                        labelIN = "lbl2_57"
                    ' In row 2, the colourless cells stop at sum 7, and sums 8-10 get GIALLO, "+
                    ' MIS" and "a".
                    Case 8
                        in_lbl2_810.Text = "I"
                        labelIN = "lbl2_810"
                        coloreIN = "GIALLO"
                        descrizioneSIL = "+ MIS"
                        descrizionePL = "a"
                    Case 9
                        in_lbl2_810.Text = "I"
                        labelIN = "lbl2_810"
                        coloreIN = "GIALLO"
                        descrizioneSIL = "+ MIS"
                        descrizionePL = "a"
                    Case 10
                        in_lbl2_810.Text = "I"
                        labelIN = "lbl2_810"
                        coloreIN = "GIALLO"
                        descrizioneSIL = "+ MIS"
                        descrizionePL = "a"
                    Case 11
                        in_lbl2_1113.Text = "I"
                        labelIN = "lbl2_1113"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 1"
                        descrizionePL = "b/c"
                    Case 12
                        in_lbl2_1113.Text = "I"
                        labelIN = "lbl2_1113"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 1"
                        descrizionePL = "b/c"
                    Case 13
                        in_lbl2_1113.Text = "I"
                        labelIN = "lbl2_1113"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 1"
                        descrizionePL = "b/c"
                    ' Example: severity 2 with a sum of 14 marks in_lbl2_1415 and gives ARANCIO,
                    ' "SIL 2" and "d".
                    Case 14
                        in_lbl2_1415.Text = "I"
                        labelIN = "lbl2_1415"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                    Case 15
                        in_lbl2_1415.Text = "I"
                        labelIN = "lbl2_1415"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                End Select
        '-------------------------------------------------------------------------------------------------
            Case 3
                ' Row 3 shifts again: only 3-4 stay colourless, 5-7 are yellow "+ MIS" a, 8-10 are
                ' "SIL 1" b/c, 11-13 are "SIL 2" d, and 14-15 are "SIL 3" e.
                Select Case classe
                    Case 3
                        in_lbl3_34.Text = "I"
                        labelIN = "lbl3_34"
                    Case 4
                        in_lbl3_34.Text = "I"
                        labelIN = "lbl3_34"
                    Case 5
                        in_lbl3_57.Text = "I"
                        labelIN = "lbl3_57"
                        coloreIN = "GIALLO"
                        descrizioneSIL = "+ MIS"
                        descrizionePL = "a"
                    Case 6
                        in_lbl3_57.Text = "I"
                        labelIN = "lbl3_57"
                        coloreIN = "GIALLO"
                        descrizioneSIL = "+ MIS"
                        descrizionePL = "a"
                    Case 7
                        in_lbl3_57.Text = "I"
                        labelIN = "lbl3_57"
                        coloreIN = "GIALLO"
                        descrizioneSIL = "+ MIS"
                        descrizionePL = "a"
                    Case 8
                        in_lbl3_810.Text = "I"
                        labelIN = "lbl3_810"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 1"
                        descrizionePL = "b/c"
                    Case 9
                        in_lbl3_810.Text = "I"
                        labelIN = "lbl3_810"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 1"
                        descrizionePL = "b/c"
                    Case 10
                        in_lbl3_810.Text = "I"
                        labelIN = "lbl3_810"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 1"
                        descrizionePL = "b/c"
                    Case 11
                        in_lbl3_1113.Text = "I"
                        labelIN = "lbl3_1113"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                    Case 12
                        in_lbl3_1113.Text = "I"
                        labelIN = "lbl3_1113"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                    Case 13
                        in_lbl3_1113.Text = "I"
                        labelIN = "lbl3_1113"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                    ' The highest level, "SIL 3" with PL "e", is first reached here, at severity 3
                    ' with a sum of 14 or 15.
                    Case 14
                        in_lbl3_1415.Text = "I"
                        labelIN = "lbl3_1415"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 3"
                        descrizionePL = "e"
                    Case 15
                        in_lbl3_1415.Text = "I"
                        labelIN = "lbl3_1415"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 3"
                        descrizionePL = "e"
                End Select
        '-------------------------------------------------------------------------------------------------
            Case 4
                ' In row 4, every sum from 3 to 15 is ARANCIO: sums 3-10 give "SIL 2" d and sums
                ' 11-15 give "SIL 3" e. Example: 1+1+2=4 marks in_lbl4_34 with "SIL 2".
                Select Case classe
                    Case 3
                        in_lbl4_34.Text = "I"
                        labelIN = "lbl4_34"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                    Case 4
                        in_lbl4_34.Text = "I"
                        labelIN = "lbl4_34"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                    Case 5
                        in_lbl4_57.Text = "I"
                        labelIN = "lbl4_57"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                    Case 6
                        in_lbl4_57.Text = "I"
                        labelIN = "lbl4_57"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                    Case 7
                        in_lbl4_57.Text = "I"
                        labelIN = "lbl4_57"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                    Case 8
                        in_lbl4_810.Text = "I"
                        labelIN = "lbl4_810"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                    Case 9
                        in_lbl4_810.Text = "I"
                        labelIN = "lbl4_810"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                    Case 10
                        in_lbl4_810.Text = "I"
                        labelIN = "lbl4_810"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 2"
                        descrizionePL = "d"
                    Case 11
                        in_lbl4_1113.Text = "I"
                        labelIN = "lbl4_1113"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 3"
                        descrizionePL = "e"
                    Case 12
                        in_lbl4_1113.Text = "I"
                        labelIN = "lbl4_1113"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 3"
                        descrizionePL = "e"
                    Case 13
                        in_lbl4_1113.Text = "I"
                        labelIN = "lbl4_1113"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 3"
                        descrizionePL = "e"
                    Case 14
                        in_lbl4_1415.Text = "I"
                        labelIN = "lbl4_1415"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 3"
                        descrizionePL = "e"
                    Case 15
                        in_lbl4_1415.Text = "I"
                        labelIN = "lbl4_1415"
                        coloreIN = "ARANCIO"
                        descrizioneSIL = "SIL 3"
                        descrizionePL = "e"
                End Select
        '-------------------------------------------------------------------------------------------------
        End Select
    End Sub
    ''' <summary>
    ''' Mirror of CalcolaGraficoClasseIn for the "Out" combos. It uses the same row/column buckets
    ''' and the same colour for each cell, but the marker is "O", the results go to labelOUT and
    ''' coloreOUT, and no SIL or PL description is written. That leaves descrizioneSIL and
    ''' descrizionePL reflecting only the "In" calculation.
    ''' </summary>
    Private Sub CalcolaGraficoClasseOut()
        ' As on the In side, clearing an earlier "O" marker depends on ResetGraficoClasseOut,
        ' since nothing below clears a label.
        ResetGraficoClasseOut()
        
        Dim freq As Integer = 0
        Dim prob As Integer = 0
        Dim evit As Integer = 0
        Dim grav As Integer = 0
        Dim classe As Integer = 0

        ' Empty combos convert to 0 through CInt, and an unconvertible value throws out of the
        ' method, just as on the In side.
        freq = CInt(cboFrequenzaOut.Value)
        prob = CInt(cboProbabilitaOut.Value)
        evit = CInt(cboEvitabilitaOut.Value)
        grav = CInt(cboGravitaOut.Value)

        ' Example: 2+2+3=7 with severity 3 marks out_lbl3_57 with coloreOUT GIALLO, the same
        ' colour the In grid gives that cell.
        classe = freq + prob + evit

        txtClasseOut.Text = classe.ToString

        ' A severity outside 1..4 leaves labelOUT and coloreOUT untouched.
        Select Case grav
            Case 0
                '-------------------------------------------------------------------------------------------------
            Case 1
                Select Case classe
                    Case 3
                        out_lbl1_34.Text = "O"
                        labelOUT = "lbl1_34"
                    Case 4
                        out_lbl1_34.Text = "O"
                        labelOUT = "lbl1_34"
                    Case 5
                        out_lbl1_57.Text = "O"
                        labelOUT = "lbl1_57"
                    Case 6
                        out_lbl1_57.Text = "O"
                        labelOUT = "lbl1_57"
                    Case 7
                        out_lbl1_57.Text = "O"
                        labelOUT = "lbl1_57"
                    Case 8
                        out_lbl1_810.Text = "O"
                        labelOUT = "lbl1_810"
                    Case 9
                        out_lbl1_810.Text = "O"
                        labelOUT = "lbl1_810"
                    Case 10
                        out_lbl1_810.Text = "O"
                        labelOUT = "lbl1_810"
                    ' Row 1 first gets a colour at sum 11 (yellow); sums 14-15 are orange.
                    Case 11
                        out_lbl1_1113.Text = "O"
                        labelOUT = "lbl1_1113"
                        coloreOUT = "GIALLO"
                    Case 12
                        out_lbl1_1113.Text = "O"
                        labelOUT = "lbl1_1113"
                        coloreOUT = "GIALLO"
                    Case 13
                        out_lbl1_1113.Text = "O"
                        labelOUT = "lbl1_1113"
                        coloreOUT = "GIALLO"
                    Case 14
                        out_lbl1_1415.Text = "O"
                        labelOUT = "lbl1_1415"
                        coloreOUT = "ARANCIO"
                    Case 15
                        out_lbl1_1415.Text = "O"
                        labelOUT = "lbl1_1415"
                        coloreOUT = "ARANCIO"
                End Select
                '-------------------------------------------------------------------------------------------------
            Case 2
                Select Case classe
                    Case 3
                        out_lbl2_34.Text = "O"
                        labelOUT = "lbl2_34"
                    Case 4
                        out_lbl2_34.Text = "O"
                        labelOUT = "lbl2_34"
                    Case 5
                        out_lbl2_57.Text = "O"
                        labelOUT = "lbl2_57"
                    Case 6
                        out_lbl2_57.Text = "O"
                        labelOUT = "lbl2_57"
                    Case 7
                        out_lbl2_57.Text = "O"
                        labelOUT = "lbl2_57"
                    ' Row 2 is yellow for sums 8-10 and orange from 11 up.
                    Case 8
                        out_lbl2_810.Text = "O"
                        labelOUT = "lbl2_810"
                        coloreOUT = "GIALLO"
                    Case 9
                        out_lbl2_810.Text = "O"
                        labelOUT = "lbl2_810"
                        coloreOUT = "GIALLO"
                    Case 10
                        out_lbl2_810.Text = "O"
                        labelOUT = "lbl2_810"
                        coloreOUT = "GIALLO"
                    Case 11
                        out_lbl2_1113.Text = "O"
                        labelOUT = "lbl2_1113"
                        coloreOUT = "ARANCIO"
                    Case 12
                        out_lbl2_1113.Text = "O"
                        labelOUT = "lbl2_1113"
                        coloreOUT = "ARANCIO"
                    Case 13
                        out_lbl2_1113.Text = "O"
                        labelOUT = "lbl2_1113"
                        coloreOUT = "ARANCIO"
                    Case 14
                        out_lbl2_1415.Text = "O"
                        labelOUT = "lbl2_1415"
                        coloreOUT = "ARANCIO"
                    Case 15
                        out_lbl2_1415.Text = "O"
                        labelOUT = "lbl2_1415"
                        coloreOUT = "ARANCIO"
                End Select
                '-------------------------------------------------------------------------------------------------
            Case 3
                Select Case classe
                    Case 3
                        out_lbl3_34.Text = "O"
                        labelOUT = "lbl3_34"
                    Case 4
                        out_lbl3_34.Text = "O"
                        labelOUT = "lbl3_34"
                    ' Row 3 is yellow for 5-7 and orange from 8 up; sums 3-4 get no colour.
                    Case 5
                        out_lbl3_57.Text = "O"
                        labelOUT = "lbl3_57"
                        coloreOUT = "GIALLO"
                    Case 6
                        out_lbl3_57.Text = "O"
                        labelOUT = "lbl3_57"
                        coloreOUT = "GIALLO"
                    Case 7
                        out_lbl3_57.Text = "O"
                        labelOUT = "lbl3_57"
                        coloreOUT = "GIALLO"
                    Case 8
                        out_lbl3_810.Text = "O"
                        labelOUT = "lbl3_810"
                        coloreOUT = "ARANCIO"
                    Case 9
                        out_lbl3_810.Text = "O"
                        labelOUT = "lbl3_810"
                        coloreOUT = "ARANCIO"
                    Case 10
                        out_lbl3_810.Text = "O"
                        labelOUT = "lbl3_810"
                        coloreOUT = "ARANCIO"
                    Case 11
                        out_lbl3_1113.Text = "O"
                        labelOUT = "lbl3_1113"
                        coloreOUT = "ARANCIO"
                    Case 12
                        out_lbl3_1113.Text = "O"
                        labelOUT = "lbl3_1113"
                        coloreOUT = "ARANCIO"
                    Case 13
                        out_lbl3_1113.Text = "O"
                        labelOUT = "lbl3_1113"
                        coloreOUT = "ARANCIO"
                    Case 14
                        out_lbl3_1415.Text = "O"
                        labelOUT = "lbl3_1415"
                        coloreOUT = "ARANCIO"
                    Case 15
                        out_lbl3_1415.Text = "O"
                        labelOUT = "lbl3_1415"
                        coloreOUT = "ARANCIO"
                End Select
                '-------------------------------------------------------------------------------------------------
            Case 4
                ' Every cell in row 4 is orange, including the lowest sums 3 and 4.
                Select Case classe
                    Case 3
                        out_lbl4_34.Text = "O"
                        labelOUT = "lbl4_34"
                        coloreOUT = "ARANCIO"
                    Case 4
                        out_lbl4_34.Text = "O"
                        labelOUT = "lbl4_34"
                        coloreOUT = "ARANCIO"
                    Case 5
                        out_lbl4_57.Text = "O"
                        labelOUT = "lbl4_57"
                        coloreOUT = "ARANCIO"
                    Case 6
                        out_lbl4_57.Text = "O"
                        labelOUT = "lbl4_57"
                        coloreOUT = "ARANCIO"
                    Case 7
                        out_lbl4_57.Text = "O"
                        labelOUT = "lbl4_57"
                        coloreOUT = "ARANCIO"
                    Case 8
                        out_lbl4_810.Text = "O"
                        labelOUT = "lbl4_810"
                        coloreOUT = "ARANCIO"
                    Case 9
                        out_lbl4_810.Text = "O"
                        labelOUT = "lbl4_810"
                        coloreOUT = "ARANCIO"
                    Case 10
                        out_lbl4_810.Text = "O"
                        labelOUT = "lbl4_810"
                        coloreOUT = "ARANCIO"
                    Case 11
                        out_lbl4_1113.Text = "O"
                        labelOUT = "lbl4_1113"
                        coloreOUT = "ARANCIO"
                    Case 12
                        out_lbl4_1113.Text = "O"
                        labelOUT = "lbl4_1113"
                        coloreOUT = "ARANCIO"
                    Case 13
                        out_lbl4_1113.Text = "O"
                        labelOUT = "lbl4_1113"
                        coloreOUT = "ARANCIO"
                    Case 14
                        out_lbl4_1415.Text = "O"
                        labelOUT = "lbl4_1415"
                        coloreOUT = "ARANCIO"
                    Case 15
                        out_lbl4_1415.Text = "O"
                        labelOUT = "lbl4_1415"
                        coloreOUT = "ARANCIO"
                End Select
                '-------------------------------------------------------------------------------------------------
        End Select
    End Sub
    ''' <summary>
    ''' Loads the FasiVita table through its data adapter and lists each row's fvDescrizione in
    ''' table row order, then puts testo in the combo's text.
    ''' </summary>
    Private Sub PopolaComboFasiDiVita(ByVal testo As String)
        Try
            ' Fill runs before Clear, so if loading fails the combo keeps its previous items. A
            ' failure inside the loop, such as a DBNull description that CStr cannot convert,
            ' leaves a partial list, and the Catch shows the exception message.
            ClassMain.dlSalvataggio.daFasiVita.Fill(ClassMain.dlSalvataggio.dsSalvataggio.FasiVita)
            cboFasiDiVita.Items.Clear()
            For i As Integer = 0 To ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.Rows.Count - 1

                ' CStr converts each description; the items are plain strings, so no row
                ' identifier travels with them.
                cboFasiDiVita.Items.Add(CStr(ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.Rows(i)("fvDescrizione")))

            Next

            ' Both branches leave the combo text equal to testo; an empty testo clears whatever
            ' text the combo showed.
            If testo <> "" Then
                cboFasiDiVita.Text = testo
            Else
                cboFasiDiVita.Text = ""
            End If

        Catch ex As Exception
            ' The error box is captioned with the application display name from
            ' ClassMain.AppPreImpostazioni.
            MessageBox.Show(ex.Message, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern as PopolaComboFasiDiVita, using the Operazioni table and its opDescrizione
    ''' column. Fill runs before Clear, so a failed load keeps the previous items.
    ''' </summary>
    Private Sub PopolaComboOperazioni(ByVal testo As String)
        Try
            ' DataAdapter.Fill adds into the existing DataTable: when the table has a primary key,
            ' matching rows are refreshed, and otherwise the rows are appended.
            ClassMain.dlSalvataggio.daOperazioni.Fill(ClassMain.dlSalvataggio.dsSalvataggio.Operazioni)
            cboOperazioni.Items.Clear()
            For i As Integer = 0 To ClassMain.dlSalvataggio.dsSalvataggio.Operazioni.Rows.Count - 1

                cboOperazioni.Items.Add(CStr(ClassMain.dlSalvataggio.dsSalvataggio.Operazioni.Rows(i)("opDescrizione")))

            Next

            If testo <> "" Then
                cboOperazioni.Text = testo
            Else
                cboOperazioni.Text = ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Builds the hazard list from ten fixed strings, with no database access. Any exception is
    ''' caught and ignored silently, with no message shown.
    ''' </summary>
    Private Sub PopolaComboPericolo(ByVal testo As String)
        Try
            cboPericolo.Items.Clear()
            cboPericolo.Items.Add("Meccanico")
            cboPericolo.Items.Add("Elettrico")
            cboPericolo.Items.Add("Termico")
            cboPericolo.Items.Add("Rumore")
            cboPericolo.Items.Add("Vibrazioni")
            cboPericolo.Items.Add("Radiazioni")
            cboPericolo.Items.Add("Materiali/Sostanze")
            cboPericolo.Items.Add("Ergonomia")
            cboPericolo.Items.Add("Ambientale")
            cboPericolo.Items.Add("Combinazione di tutti i pericoli")

            ' A testo that matches none of the ten fixed entries is added as an extra item, so a
            ' stored custom value still shows in the list. The comparison is an exact string
            ' match, and VB's And evaluates every term.
            If testo <> "" And testo <> "Meccanico" And testo <> "Elettrico" And testo <> "Termico" And testo <> "Rumore" And testo <> "Vibrazioni" And testo <> "Radiazioni" And testo <> "Materiali/Sostanze" And testo <> "Ergonomia" And testo <> "Ambientale" And testo <> "Combinazione di tutti i pericoli" Then
                cboPericolo.Items.Add(testo)
            End If

            ' Setting Text after the items are loaded lets a value that matches an item show as
            ' that item; an empty testo clears the text.
            If testo <> "" Then
                cboPericolo.Text = testo
            Else
                cboPericolo.Text = ""
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Unlike the phase and operation combos, Clear runs before Fill here, so a failed load leaves
    ''' the zone combo empty and shows the error message.
    ''' </summary>
    Private Sub PopolaComboLocazionePericolo(ByVal testo As String)
        Try
            cboLocazionePericolo.Items.Clear()
            ClassMain.dlSalvataggio.daGestioneZone.Fill(ClassMain.dlSalvataggio.dsSalvataggio.GestioneZone)
            Dim res As String = ""
            For i As Integer = 0 To ClassMain.dlSalvataggio.dsSalvataggio.GestioneZone.Rows.Count - 1
                ' Each item joins the zone code and description with " - ". For example, code "Z1"
                ' and description "Pressa" give "Z1 - Pressa". A null in either column makes CStr
                ' throw, which stops the loop with a partial list.
                res = CStr(ClassMain.dlSalvataggio.dsSalvataggio.GestioneZone.Rows(i)("gzCodice")) & " - " & CStr(ClassMain.dlSalvataggio.dsSalvataggio.GestioneZone.Rows(i)("gzDescrizione"))
                cboLocazionePericolo.Items.Add(res)
            Next

            If testo <> "" Then
                cboLocazionePericolo.Text = testo
            Else
                cboLocazionePericolo.Text = ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Redraws lsvPersoneEsposte from a newline-separated string, one item per line. An empty
    ''' string leaves only the column header. Errors are swallowed.
    ''' </summary>
    Private Sub PopolaLsvPersoneEsposte(ByVal testo As String)
        Try
            If testo = "" Then
                ' ListView.Clear removes the columns as well as the items, which is why the "P.e."
                ' column is added again in both branches.
                lsvPersoneEsposte.Clear()

                Dim w As Integer

                ' The column width is the control width minus 22. w / 100 * 100 is Double
                ' arithmetic and returns w, so a width of 222 gives a 200-pixel column.
                w = lsvPersoneEsposte.Width - 22
                lsvPersoneEsposte.Columns.[Add]("P.e.", CInt(w / 100 * 100), HorizontalAlignment.Left)

            ElseIf testo <> "" Then
                Dim separatore() As String
                ' Environment.NewLine contains no regex metacharacters, so the split is on literal
                ' line breaks. A trailing line break produces a final empty piece, and that piece
                ' becomes an empty item.
                separatore = System.Text.RegularExpressions.Regex.Split(testo, System.Environment.NewLine)

                lsvPersoneEsposte.Clear()

                Dim w As Integer

                w = lsvPersoneEsposte.Width - 22
                lsvPersoneEsposte.Columns.[Add]("P.e.", CInt(w / 100 * 100), HorizontalAlignment.Left)

                ' Item i is piece i of the split, and EliminaPersoneEsposte depends on this to map
                ' the selected row back into testoPersoneEsposte.
                For i As Integer = 0 To separatore.Length - 1
                    Dim lsvi As New ListViewItem(separatore(i))
                    lsvPersoneEsposte.Items.Add(lsvi)
                Next

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens FrmEditPersoneEsposte modally. After it closes, any value left in
    ''' ClassMain.AppStato.personaEsposta is appended to testoPersoneEsposte and the list is
    ''' redrawn.
    ''' </summary>
    Private Sub AggiungiPersoneEsposte()
        Try
            ' The shared field is emptied before the dialog opens, so a value from an earlier call
            ' is not added again when the dialog closes without setting one.
            ClassMain.AppStato.personaEsposta = ""

            Dim frm As New FrmEditPersoneEsposte
            frm.ShowDialog()

            If ClassMain.AppStato.personaEsposta <> "" Then
                If testoPersoneEsposte = "" Then
                    testoPersoneEsposte = ClassMain.AppStato.personaEsposta
                Else
                    ' Entries are joined with " " plus NewLine, so each earlier entry keeps a
                    ' trailing space after the split. For example, "A" then "B" gives the items "A
                    ' " and "B".
                    testoPersoneEsposte = testoPersoneEsposte & " " & System.Environment.NewLine & ClassMain.AppStato.personaEsposta
                End If

                ' The ListView is always rebuilt from the string rather than given a single new
                ' item, which keeps item indices and split indices equal.
                PopolaLsvPersoneEsposte(testoPersoneEsposte)

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Removes the selected person by rebuilding testoPersoneEsposte without the matching line,
    ''' then redraws the list. Nothing happens when no row is selected.
    ''' </summary>
    Private Sub EliminaPersoneEsposte()
        Try
            If Not (lsvPersoneEsposte.SelectedIndices Is Nothing) Then
                If lsvPersoneEsposte.SelectedIndices.Count > 0 Then
                    ' Only the first selected index is used, so when several rows are selected
                    ' only one of them is removed per call.
                    Dim index As Integer = lsvPersoneEsposte.SelectedIndices(0)
                    Dim separatore() As String
                    ' The string is split the same way PopolaLsvPersoneEsposte split it, so index
                    ' refers to the same entry in both.
                    separatore = System.Text.RegularExpressions.Regex.Split(testoPersoneEsposte, System.Environment.NewLine)
                    testoPersoneEsposte = ""
                    For i As Integer = 0 To separatore.Length - 1
                        If i <> index Then
                            ' The last and non-last branches do the same thing: each kept piece is
                            ' appended after a NewLine. Trailing spaces from earlier adds stay
                            ' inside the pieces, so "A \r\nB \r\nC" with index 1 selected becomes
                            ' "A \r\nC".
                            If i = separatore.Length - 1 Then
                                If testoPersoneEsposte = "" Then
                                    testoPersoneEsposte = separatore(i)
                                Else
                                    testoPersoneEsposte = testoPersoneEsposte & System.Environment.NewLine & separatore(i)
                                End If
                            Else
                                If testoPersoneEsposte = "" Then
                                    testoPersoneEsposte = separatore(i)
                                Else
                                    testoPersoneEsposte = testoPersoneEsposte & System.Environment.NewLine & separatore(i)
                                End If
                            End If
                        End If
                    Next
                    ' Redrawing from the rebuilt string clears the selection, and an empty result
                    ' leaves just the column header.
                    PopolaLsvPersoneEsposte(testoPersoneEsposte)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same rendering as PopolaLsvPersoneEsposte, for lsvModelli with the "Modelli" header: testo
    ''' is split on line breaks into one item per line, and any exception is ignored.
    ''' </summary>
    Private Sub PopolaModelli(ByVal testo As String)
        Try
            If testo = "" Then
                ' Clear drops the columns too, so the header is recreated in both branches.
                lsvModelli.Clear()

                Dim w As Integer

                ' For example, a width of 322 gives a 300-pixel "Modelli" column, because w / 100
                ' * 100 returns w.
                w = lsvModelli.Width - 22
                lsvModelli.Columns.[Add]("Modelli", CInt(w / 100 * 100), HorizontalAlignment.Left)

            ElseIf testo <> "" Then
                Dim separatore() As String
                separatore = System.Text.RegularExpressions.Regex.Split(testo, System.Environment.NewLine)

                lsvModelli.Clear()

                Dim w As Integer

                w = lsvModelli.Width - 22
                lsvModelli.Columns.[Add]("Modelli", CInt(w / 100 * 100), HorizontalAlignment.Left)

                ' An empty piece, such as one produced by a trailing line break, still becomes a
                ' blank item.
                For i As Integer = 0 To separatore.Length - 1
                    Dim lsvi As New ListViewItem(separatore(i))
                    lsvModelli.Items.Add(lsvi)
                Next

            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
