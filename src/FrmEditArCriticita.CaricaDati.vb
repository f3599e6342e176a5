' Fills the risk-criticality edit form and maintains its list of models. CaricaDati branches on
' ClassMain.AppStato.arcId: -1 resets every control to defaults, takes the safety measures and
' pictogram instructions from the cover row coded "copertina", and proposes the next order number
' from getMaxOrdine. A positive id loads the stored ArCriticita row instead. Each multi-value
' field is held as a newline-separated string, such as testoModelli, and passed to its Popola
' routine to redraw the display. AggiungiModelli and EliminaModelli edit testoModelli and redraw
' it, and ControllaDati validates and normalizes the order field.
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.OleDb
Imports System.Text.RegularExpressions

Partial Public Class FrmEditArCriticita
	Inherits System.Windows.Forms.Form

#Region " variabili globali "


#End Region

#Region " Controlli "
#End Region

#Region " Codice gestionale "
	Private Sub AggiungiModelli()
		Try
			' The modal dialog reports its choice through legModelli. Clearing it first means an
			' empty value afterwards shows nothing was picked, and a value left over from an
			' earlier call is not appended again.
			ClassMain.AppStato.legModelli = ""
			Dim f As New FrmEditLegModelli
			f.ShowDialog()
			If ClassMain.AppStato.legModelli <> "" Then
				'aggiungo i modelli scelti a quelli gia' presenti
				If testoModelli = "" Then
					testoModelli = ClassMain.AppStato.legModelli
				Else
					' New models go after a space and a newline, so the previous last line ends
					' with a trailing space.
					testoModelli = testoModelli & " " & Environment.NewLine & ClassMain.AppStato.legModelli
				End If
				'aggiorno l'elenco dei modelli mostrato
				PopolaModelli(testoModelli)
			End If
		Catch ex As Exception

		End Try
	End Sub

	Private Sub EliminaModelli()
		Try
			' Only the first selected item is removed. Its index is matched against the lines of
			' testoModelli, so the list items must be in the same order as those lines.
			If Not lsvModelli.SelectedIndices Is Nothing AndAlso lsvModelli.SelectedIndices.Count > 0 Then
				Dim indice As Integer = lsvModelli.SelectedIndices(0)
				' The pattern is the CR/LF pair, which holds no regex metacharacters. With
				' "A\r\nB\r\nC" and index 1, the loop rebuilds "A\r\nC".
				Dim arrModelli() As String = Regex.Split(testoModelli, Environment.NewLine)
				testoModelli = ""
				For I As Integer = 0 To arrModelli.Length - 1
					If I <> indice Then
						' Both branches join in the same way: the first kept line starts the
						' string, and each later one follows a newline.
						If I = arrModelli.Length - 1 Then
							'caso ultimo elemento
							If testoModelli = "" Then
								testoModelli = arrModelli(I)
							Else
								testoModelli = testoModelli & Environment.NewLine & arrModelli(I)
							End If
						Else
							'caso elementi diversi dall'ultimo
							If testoModelli = "" Then
								testoModelli = arrModelli(I)
							Else
								testoModelli = testoModelli & Environment.NewLine & arrModelli(I)
							End If
						End If
					End If
				Next
				PopolaModelli(testoModelli)
			End If

		Catch ex As Exception

		End Try
	End Sub

	Private Sub CaricaDati()
		'Se è nuovo copertina devo leggere le misure e le indicazioni predefinite dai dati della copertina
		If ClassMain.AppStato.arcId = -1 Then

			'devo prendere le prescrizioni e istruz dalla copertina.....

			ClassMain.AppStato.copertina = "copertina"
			' The covers table is refilled from the database before the lookup, so the defaults
			' reflect the current cover data.
			ClassMain.dlSalvataggio.daCopertine.Fill(ClassMain.dlSalvataggio.dsSalvataggio.Copertine)
			Dim Rrow As XSalvataggio.CopertineRow = ClassMain.dlSalvataggio.dsSalvataggio.Copertine.FindBycopCodice(ClassMain.AppStato.copertina)
			If Not Rrow Is Nothing Then
				txtMisureDiSicurezza.Text = Rrow.testoStMisRi
				txtIstrPitt.Text = Rrow.testoStPittIstr
			Else
				txtIstrPitt.Text = ""
				txtMisureDiSicurezza.Text = ""
			End If

			' The proposed order is the highest existing order plus the configured increment.
			txtOrdine.Text = getMaxOrdine.ToString
			txtPericolo.Text = ""
			txtLocazionePericolo.Text = ""

			cboPerNo.Value = 0

			cboGravitaIn.Value = 0
			cboFrequenzaIn.Value = 0
			cboProbabilitaIn.Value = 0
			cboEvitabilitaIn.Value = 0
			txtClasseIn.Text = ""

			cboGravitaOut.Value = 0
			cboFrequenzaOut.Value = 0
			cboProbabilitaOut.Value = 0
			cboEvitabilitaOut.Value = 0
			txtClasseOut.Text = ""

			chkMisuraSufficiente.Checked = False
			chkMisuraInsufficiente.Checked = False

			txtCommenti.Text = ""

			cboFasiDiVita.Text = ""
			cboOperazioni.Text = ""

			cboPericolo.Text = ""
			PopolaComboFasiDiVita("")
			PopolaComboOperazioni("")
			PopolaComboPericolo("")
			PopolaComboLocazionePericolo("")

			testoPersoneEsposte = ""
			PopolaLsvPersoneEsposte(testoPersoneEsposte)

			testoModelli = ""
			PopolaModelli(testoModelli)

			testoRid1 = ""
			testoRid1Imm = ""
			PopolaRid1(testoRid1, testoRid1Imm)

			testoRid2 = ""
			testoRid2Imm = ""
			PopolaRid2(testoRid2, testoRid2Imm)

			testoRid3 = ""
			testoRid3Imm = ""
			PopolaRid3(testoRid3, testoRid3Imm)

			testoPittogrammi = ""
			PopolaPitt(testoPittogrammi)

			' The class chart is recomputed only after all combos are reset to 0.
			CalcolaGraficoClasse()

			Me.Text = "Nuovo"
		End If

		'se esiste l'ArCriticita allora allora leggiamo i dati
		If ClassMain.AppStato.arcId > 0 Then
			' The row is looked up in the dataset already in memory, with no refill. If it is
			' missing, the controls keep their current values, but the caption still becomes
			' "Modifica". An arcId of 0 matches neither branch and leaves the form untouched.
			Dim Rrow As XSalvataggio.ArCriticitaRow = ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita.FindByarcId(ClassMain.AppStato.arcId)
			If Not Rrow Is Nothing Then
				txtOrdine.Text = Rrow.arcOrdine.ToString
				txtPericolo.Text = Rrow.arcPericolo
				txtLocazionePericolo.Text = Rrow.arcLocazionePericolo
				cboPerNo.Value = Rrow.arcPerNo

				cboGravitaIn.Value = Rrow.arcGravitaSeIn
				cboFrequenzaIn.Value = Rrow.arcFrequenzaFrIn
				cboProbabilitaIn.Value = Rrow.arcProbabilitaPrIn
				cboEvitabilitaIn.Value = Rrow.arcEvitabilitaAvIn
				txtClasseIn.Text = Rrow.arcClasseClIn.ToString

				cboGravitaOut.Value = Rrow.arcGravitaSeOut
				cboFrequenzaOut.Value = Rrow.arcFrequenzaFrOut
				cboProbabilitaOut.Value = Rrow.arcProbabilitaPrOut
				cboEvitabilitaOut.Value = Rrow.arcEvitabilitaAvOut
				txtClasseOut.Text = Rrow.arcClasseClOut.ToString

				' The comparison ignores case. "si" ticks the sufficient box and "no" ticks the
				' insufficient one. Any other value leaves both boxes clear.
				If Rrow.arcSicurezzaAdeguata.ToLower = "si" Then
					chkMisuraSufficiente.Checked = True
				Else
					chkMisuraSufficiente.Checked = False
					If Rrow.arcSicurezzaAdeguata.ToLower = "no" Then
						chkMisuraInsufficiente.Checked = True
					Else
						chkMisuraInsufficiente.Checked = False
					End If
				End If
				txtMisureDiSicurezza.Text = Rrow.arcMisureSicurezza

				txtIstrPitt.Text = Rrow.arcIstrPitt
				txtCommenti.Text = Rrow.arcCommenti
				txtRischiResiduiCommento.Text = Rrow.arcRischiResiduiCommento

				PopolaComboFasiDiVita(Rrow.arcFasiDiVita)
				PopolaComboOperazioni(Rrow.arcOperazioni)
				PopolaComboPericolo(Rrow.arcTempStrA)
				' The location combo is always filled with an empty argument, while the stored
				' location only goes into txtLocazionePericolo.
				PopolaComboLocazionePericolo("")

				testoPersoneEsposte = Rrow.arcPersoneEsposte
				PopolaLsvPersoneEsposte(testoPersoneEsposte)
				testoModelli = Rrow.arcModelli
				PopolaModelli(testoModelli)

				testoRid1 = Rrow.arcRid1
				testoRid1Imm = Rrow.arcRid1Imm
				PopolaRid1(testoRid1, testoRid1Imm)

				testoRid2 = Rrow.arcRid2
				testoRid2Imm = Rrow.arcRid2Imm
				PopolaRid2(testoRid2, testoRid2Imm)

				testoRid3 = Rrow.arcRid3
				testoRid3Imm = Rrow.arcRid3Imm
				PopolaRid3(testoRid3, testoRid3Imm)

				testoPittogrammi = Rrow.arcPitt
				PopolaPitt(testoPittogrammi)


				CalcolaGraficoClasse()

			End If
			Me.Text = "Modifica"
		End If


	End Sub

	''' <summary>
	''' With orders 10 and 30 and incrOrdine 10, the result is 40. An empty table gives just
	''' incrOrdine. Any failure while reading, such as a non-numeric arcOrdine, gives 0.
	''' </summary>
	Private Function getMaxOrdine() As Integer
		Dim ordine As Integer = 0
		Try
			For I As Integer = 0 To ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita.Rows.Count - 1
				If CInt(ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita.Item(I).Item("arcOrdine")) > ordine Then
					ordine = CInt(ClassMain.dlSalvataggio.dsSalvataggio.ArCriticita.Item(I).Item("arcOrdine"))
				End If
			Next

			ordine = ordine + ClassMain.AppPreferenze.incrOrdine
		Catch ex As Exception
			ordine = 0
		End Try

		Return ordine

	End Function

	''' <summary>
	''' Returns 1 when every check passes and 0 otherwise. contDatiVerif counts the checks that
	''' passed, and there is one check at present.
	''' </summary>
	Private Function ControllaDati() As Integer
		Dim ret As Integer = 0
		Dim contDatiVerif As Integer = 0
		Try
			'controllo che il campo ordine sia valorizzato e non contenga valori spuri
			If Not ClassMain.isNumeric(txtOrdine.Text) Then
				MessageBox.Show("Valore non valido per il campo Ordine", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
			Else
				' Decimal.Parse uses the current culture, and Truncate drops the fraction, so
				' "12.7" is written back as "12".
				txtOrdine.Text = Decimal.Truncate(Decimal.Parse(txtOrdine.Text)).ToString
				contDatiVerif = contDatiVerif + 1
			End If
			If contDatiVerif = 1 Then ret = 1
		Catch ex As Exception
			ret = 0
		End Try
		Return ret
	End Function


#End Region

End Class
