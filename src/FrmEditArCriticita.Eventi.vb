' Handles the form's events. On Load it sizes and places the window from preferences and applies
' the preferred font to the long text boxes. It shows the SIL/PL button only when
' ControlloAbilitazioneSILPL allows it, then fills the lookup combos and loads the record. Every
' In and Out risk combo change reruns CalcolaGraficoClasse; OK saves only after ControllaDati
' returns 1, and Cancel closes without saving. The PopolaRid methods fill three measure combos
' from MisRischio and recover the link part of the saved text. PopolaPitt turns newline-separated
' text into list view rows.
Imports System.Drawing.Drawing2D
Imports Infragistics.Win.UltraWinGrid
Imports System.Text.RegularExpressions

Imports RegSw.eReg


Partial Public Class FrmEditArCriticita
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PopolaComboCriticita runs before CaricaDati, so the lookup rows already exist when
    ''' CaricaDati runs. The SIL/PL check reads ElementoSelezionato, so that value has to be set
    ''' before the form loads.
    ''' </summary>
    Private Sub FrmEditArCriticita_Load _
    (ByVal sender As Object, _
    ByVal e As System.EventArgs) _
    Handles MyBase.Load

        ' Size is set before position, because PosizioneFormOriz and PosizioneFormVert take the
        ' final width and height.
        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 300)
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 0)

        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)

        'imposta il font del form in base alle preferenze
        Dim fnt As Drawing.Font = CreaFontdaPreferenze()
        txtPericolo.Font = fnt
        txtLocazionePericolo.Font = fnt
        txtMisureDiSicurezza.Font = fnt
        txtCommenti.Font = fnt
        txtRischiResiduiCommento.Font = fnt

        Call ControlloAbilitazioneSILPL()
        If abilitatoSILPL Then
            btnSILPL.Visible = True
        Else
            btnSILPL.Visible = False
        End If

        Call PopolaComboCriticita()
        Call CaricaDati()

    End Sub

    ''' <summary>
    ''' flagprimofocus makes this a one-shot: on the first focus of the tab control, focus moves to
    ''' cboFasiDiVita with the caret at the start and nothing selected, and later focus events do
    ''' nothing. Any error here is ignored.
    ''' </summary>
    Private Sub utcEditCriticitaeAr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles utcEditCriticitaeAr.GotFocus
        Try
            If flagprimofocus = True Then
                flagprimofocus = False
                cboFasiDiVita.Focus()
                cboFasiDiVita.SelectionStart = 0
                cboFasiDiVita.SelectionLength = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' labelIN is copied into AppStato.silpllabelIN before the modal FrmEditSilPl opens, so
    ''' AppStato holds the value from the latest grid calculation while the dialog is shown. Errors
    ''' are reported in a message box.
    ''' </summary>
    Private Sub btnSILPL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSILPL.Click
        Try
            AppStato.silpllabelIN = labelIN

            Dim frm As New FrmEditSilPl
            frm.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' SalvaDati runs only when ControllaDati returns 1; any other result skips saving, and this
    ''' handler never closes the form itself.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim risultatoControllo As Integer
        risultatoControllo = ControllaDati()
        If risultatoControllo = 1 Then
            Call SalvaDati()
        End If
    End Sub

    ''' <summary>
    ''' Each of the eight In and Out combos triggers the same full recalculation, so changing an In
    ''' value also rebuilds the Out labels and the merged grid.
    ''' </summary>
    Private Sub cboGravitaIn_ValueChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboGravitaIn.ValueChanged
        Call CalcolaGraficoClasse()
    End Sub

    Private Sub cboFrequenzaIn_ValueChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboFrequenzaIn.ValueChanged
        Call CalcolaGraficoClasse()
    End Sub

    Private Sub cboProbabilitaIn_ValueChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboProbabilitaIn.ValueChanged
        Call CalcolaGraficoClasse()
    End Sub

    Private Sub cboEvitabilitaIn_ValueChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboEvitabilitaIn.ValueChanged
        Call CalcolaGraficoClasse()
    End Sub
    Private Sub cboGravitaOut_ValueChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboGravitaOut.ValueChanged
        Call CalcolaGraficoClasse()
    End Sub

    Private Sub cboFrequenzaOut_ValueChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboFrequenzaOut.ValueChanged
        Call CalcolaGraficoClasse()
    End Sub

    Private Sub cboProbabilitaOut_ValueChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboProbabilitaOut.ValueChanged
        Call CalcolaGraficoClasse()
    End Sub

    Private Sub cboEvitabilitaOut_ValueChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboEvitabilitaOut.ValueChanged
        Call CalcolaGraficoClasse()
    End Sub

    Private Sub btnPEMeno_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPEMeno.Click
        Call EliminaPersoneEsposte()
    End Sub

    Private Sub btnPEPiu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPEPiu.Click
        Call AggiungiPersoneEsposte()
    End Sub

    '--------------------------------------------------------
    Private Sub PopolaRid1(ByVal testo As String, ByVal testoImm As String)
        ' Reloads MisRischio through the adapter on each call, then lists every row as
        ' mrTipologia, a separator, and mrLink. The separator is 32 characters long, so posizione
        ' + 32 is the first character after it: "Guard ------------------------------ doc.pdf"
        ' leaves ridriga1 = "doc.pdf". If testo has no separator, ridriga1 keeps the last string
        ' built in the loop, or its earlier value when the table is empty. A DBNull in either
        ' column makes CStr throw, and the error is shown in the message box.
        Try
            cboRid1.Items.Clear()
            dlSalvataggio.daMisRischio.Fill(dlSalvataggio.dsSalvataggio.MisRischio)

            Dim i As Integer
            For i = 0 To dlSalvataggio.dsSalvataggio.MisRischio.Rows.Count - 1

                ridriga1 = CStr(dlSalvataggio.dsSalvataggio.MisRischio(i).Item("mrTipologia")) & " ------------------------------ " & CStr(dlSalvataggio.dsSalvataggio.MisRischio(i).Item("mrLink"))

                cboRid1.Items.Add(ridriga1)
            Next


            If testo <> "" Then
                cboRid1.Text = testo
                Dim posizione As Integer
                posizione = InStr(testo, " ------------------------------ ")
                If Not posizione <= 0 Then
                    ridriga1 = Mid(testo, posizione + 32, Len(testo))
                End If
            Else
                cboRid1.Text = ""
                ridriga1 = ""
            End If

            ' testoImm is shown whole in txtImmagine1, while nomeImmagine1 and txtImmagine_1
            ' receive what ScorporaFilePercorso returns for it.
            If testoImm <> "" Then
                txtImmagine1.Text = testoImm
                nomeImmagine1 = ClassMain.ScorporaFilePercorso(testoImm, 0)
                txtImmagine_1.Text = nomeImmagine1
            Else
                txtImmagine1.Text = ""
                txtImmagine_1.Text = ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '--------------------------------------------------------

    '--------------------------------------------------------
    Private Sub PopolaRid2(ByVal testo As String, ByVal testoImm As String)
        ' Same steps as PopolaRid1, applied to cboRid2, ridriga2 and the second set of image
        ' fields.
        Try
            cboRid2.Items.Clear()
            dlSalvataggio.daMisRischio.Fill(dlSalvataggio.dsSalvataggio.MisRischio)

            Dim i As Integer
            For i = 0 To dlSalvataggio.dsSalvataggio.MisRischio.Rows.Count - 1
                ridriga2 = CStr(dlSalvataggio.dsSalvataggio.MisRischio(i).Item("mrTipologia")) & " ------------------------------ " & CStr(dlSalvataggio.dsSalvataggio.MisRischio(i).Item("mrLink"))
                cboRid2.Items.Add(ridriga2)
            Next

            If testo <> "" Then
                cboRid2.Text = testo
                Dim posizione As Integer
                posizione = InStr(testo, " ------------------------------ ")
                If Not posizione <= 0 Then
                    ridriga2 = Mid(testo, posizione + 32, Len(testo))
                End If
            Else
                cboRid2.Text = ""
                ridriga2 = ""
            End If


            If testoImm <> "" Then
                txtImmagine2.Text = testoImm
                nomeImmagine2 = ClassMain.ScorporaFilePercorso(testoImm, 0)
                txtImmagine_2.Text = nomeImmagine2
            Else
                txtImmagine2.Text = ""
                txtImmagine_2.Text = ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '--------------------------------------------------------

    '--------------------------------------------------------
    Private Sub PopolaRid3(ByVal testo As String, ByVal testoImm As String)
        ' Same steps as PopolaRid1, applied to cboRid3, ridriga3 and the third set of image
        ' fields.
        Try
            cboRid3.Items.Clear()
            dlSalvataggio.daMisRischio.Fill(dlSalvataggio.dsSalvataggio.MisRischio)

            Dim i As Integer
            For i = 0 To dlSalvataggio.dsSalvataggio.MisRischio.Rows.Count - 1
                ridriga3 = CStr(dlSalvataggio.dsSalvataggio.MisRischio(i).Item("mrTipologia")) & " ------------------------------ " & CStr(dlSalvataggio.dsSalvataggio.MisRischio(i).Item("mrLink"))
                cboRid3.Items.Add(ridriga3)
            Next

            If testo <> "" Then
                cboRid3.Text = testo
                Dim posizione As Integer
                posizione = InStr(testo, " ------------------------------ ")
                If Not posizione <= 0 Then
                    ridriga3 = Mid(testo, posizione + 32, Len(testo))
                End If
            Else
                cboRid3.Text = ""
                ridriga3 = ""
            End If

            If testoImm <> "" Then
                txtImmagine3.Text = testoImm
                nomeImmagine3 = ClassMain.ScorporaFilePercorso(testoImm, 0)
                txtImmagine_3.Text = nomeImmagine3
            Else
                txtImmagine3.Text = ""
                txtImmagine_3.Text = ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '--------------------------------------------------------

    Private Sub chkMisuraSufficiente_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMisuraSufficiente.CheckedChanged
        ' Checking one of the two boxes unchecks the other, so at most one is checked, though both
        ' may be unchecked. Unchecking fires the other handler, which then does nothing, so the
        ' two handlers do not call each other in a loop.
        Try
            If chkMisuraSufficiente.Checked Then
                chkMisuraInsufficiente.Checked = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkMisuraInsufficiente_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMisuraInsufficiente.CheckedChanged
        Try
            If chkMisuraInsufficiente.Checked Then
                chkMisuraSufficiente.Checked = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' An empty testo leaves the list with only its column header; otherwise each line of testo
    ''' becomes one item. The split is on Environment.NewLine, so "A", a newline, then "B" gives two
    ''' items, and a trailing newline adds an empty last item. Any error is ignored.
    ''' </summary>
    Private Sub PopolaPitt(ByVal testo As String)
        Try
            Dim lista() As String
            If testo = "" Then
                lsvPittogrammi.Clear()
                ' Clear removes columns as well as items, which is why the column is added again
                ' in both branches. The width is 22 less than the control's width; (nWidth / 100)
                ' * 100 is computed in floating point and rounds back to nWidth, so a width of 244
                ' gives a column of 222.
                Dim nWidth As Integer = lsvPittogrammi.Width - 22
                lsvPittogrammi.Columns.Add("Pittogrammi", CType(((nWidth / 100) * 100), Integer), HorizontalAlignment.Left)
            Else
                lista = Regex.Split(testo, System.Environment.NewLine)

                lsvPittogrammi.Clear()
                Dim nWidth As Integer = lsvPittogrammi.Width - 22
                lsvPittogrammi.Columns.Add("Pittogrammi", CType(((nWidth / 100) * 100), Integer), HorizontalAlignment.Left)

                Dim voce As ListViewItem
                Dim i As Integer
                For i = 0 To lista.Length - 1
                    voce = New ListViewItem(lista(i))
                    lsvPittogrammi.Items.Add(voce)
                Next

            End If
        Catch ex As Exception
        End Try
    End Sub


End Class
