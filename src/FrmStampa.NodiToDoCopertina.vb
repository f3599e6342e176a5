' Builds the print document's XML piece by piece for the to-do list, the page header and the cover
' and introductory sections. Each function fetches a template from the module's Variabili table
' under a key equal to its own name, runs it through ClassMain.PuliziaImpostazioneXML with the
' current print font, fills its #...# placeholders and appends the result to the form's shared sb
' builder. Renaming a function without renaming the stored variable, or the reverse, therefore
' breaks the lookup. Every function returns an empty string on success and a fixed Italian error
' message when the template is missing or a step throws; in those cases nothing is appended.
' Because all output goes into the same builder in call order, callers must invoke head, row and
' tail pieces in the order they should appear.
Imports Infragistics.Win.UltraWinDock
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Text
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors


Partial Public Class FrmStampa
	Inherits System.Windows.Forms.Form

#Region "Variabili Private"

	'Oggetto di stringa di costruzione della stringa per il template

#End Region

#Region "Variabili Statiche"
#End Region

#Region "Funzioni di generazione XML"

#Region "Funzioni del Nodo: XBTD - ToDoList"

	''' <summary>
	''' Appends one row of the to-do summary table: numero becomes the #N# cell, and the row's
	''' insertion date, description, type, assignee and status fill the other five cells. For
	''' example, numero 4 with dr Nothing gives "4" in #N# and empty paragraphs in the other cells.
	''' </summary>
	Private Function XBTD_TabellaRiepilogoRighe(ByRef dr As XSalvataggio.ToDoRow, ByVal numero As Integer) As String

		' Assigning the function name sets the success result: if no Return runs, the caller
		' receives an empty string, which is how it tells success from the error text below.
		XBTD_TabellaRiepilogoRighe = ""
		Try

			Dim nometemplate As String = "XBTD_TabellaRiepilogoRighe"
			Dim varRiga As XModulo.VariabiliRow

			'-------------------------------------------------

			Dim templateriga As String = ""
			' FindByvarVariabile searches by the table's key and returns Nothing when no template
			' with that name is stored, so a missing template takes the error branch instead of
			' throwing.
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				' Cleanup with the print font runs on the stored template before any placeholder
				' is replaced, so the values substituted afterwards do not pass through
				' PuliziaImpostazioneXML.
				templateriga = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				Dim num As String = numero.ToString
				Dim di As String = ""
				Dim desc As String = ""
				Dim tp As String = ""
				Dim assa As String = ""
				Dim sta As String = ""

				' Fields start empty so that a Nothing row still produces a complete row with
				' blank cells instead of failing.
				If Not dr Is Nothing Then
					di = dr.tdlDataInserimento
					desc = dr.tdlDescrizione
					tp = dr.tdlTipologia
					assa = dr.tdlAssegnatoA
					sta = dr.tdlStato
				End If


				' Each value is wrapped by ParagrafoXML before insertion; only the description
				' uses ParagrafoXMLGiustificato, so that cell alone gets the justified paragraph
				' form.
				templateriga = templateriga.Replace("#N#", ClassMain.ParagrafoXML(num))
				templateriga = templateriga.Replace("#DI#", ClassMain.ParagrafoXML(di))
				templateriga = templateriga.Replace("#DESC#", ClassMain.ParagrafoXMLGiustificato(desc))
				templateriga = templateriga.Replace("#TPRI#", ClassMain.ParagrafoXML(tp))
				templateriga = templateriga.Replace("#ASS#", ClassMain.ParagrafoXML(assa))
				templateriga = templateriga.Replace("#STATO#", ClassMain.ParagrafoXML(sta))

				' Append is the last step, so an exception on any earlier line leaves sb
				' unchanged.
				sb.Append(templateriga)
			Else

				' Missing template: nothing is appended and the caller receives the error text
				' instead of an empty string.
				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			' Any exception, including one raised while reading a column of dr, becomes the same
			' error text; the exception itself is not logged here.
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Closes the summary table after the row calls; the template has no placeholders and is
	''' appended as cleaned.
	''' </summary>
	Private Function XBTD_TabellaRiepilogoCoda() As String

		XBTD_TabellaRiepilogoCoda = ""
		Try

			Dim nometemplate As String = "XBTD_TabellaRiepilogoCoda"
			Dim varRiga As XModulo.VariabiliRow

			'-------------------------------------------------
			Dim templatecoda As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatecoda = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				'Aggiunge il template
				sb.Append(templatecoda)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Appends the fixed opening template of the detailed to-do list; since it writes straight into
	''' sb, it has to be called before the XBTD_ElementiToDoRighe rows that should follow it.
	''' </summary>
	Private Function XBTD_ElementiToDoTesta() As String

		XBTD_ElementiToDoTesta = ""
		Try

			Dim nometemplate As String = "XBTD_ElementiToDoTesta"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatestart As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatestart = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				'Aggiunge il template
				sb.Append(templatestart)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If


		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Appends one detailed row for a to-do item with nine fields, number through notes, in the
	''' column order listed in the comment below.
	''' </summary>
	Private Function XBTD_ElementiToDoRighe(ByRef dr As XSalvataggio.ToDoRow, ByVal numero As Integer) As String

		XBTD_ElementiToDoRighe = ""
		Try
			Dim nometemplate As String = "XBTD_ElementiToDoRighe"
			Dim varRiga As XModulo.VariabiliRow

			' "Numero;Data;InseritoDa;AssegnatoA;TipoPriorita;DataCompletamento;Stato;Descrizione;Note"

			Dim templateriga As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templateriga = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				Dim num As String = numero.ToString
				Dim data As String = ""
				Dim insda As String = ""
				Dim assa As String = ""
				Dim tipop As String = ""
				Dim datac As String = ""
				Dim sta As String = ""
				Dim des As String = ""
				Dim note As String = ""

				' With dr Nothing, only the number is filled and the other eight cells stay blank.
				If Not dr Is Nothing Then
					data = dr.tdlDataInserimento
					insda = dr.tdlInseritoDa
					assa = dr.tdlAssegnatoA
					tipop = dr.tdlTipologia
					datac = dr.tdlDataCompletamento
					sta = dr.tdlStato
					des = dr.tdlDescrizione
					note = dr.tdlNote
				End If


				' Unlike the summary row, every field here, including the number and the dates,
				' goes through ParagrafoXMLGiustificato.
				templateriga = templateriga.Replace("#TDNUMERO#", ClassMain.ParagrafoXMLGiustificato(num))
				templateriga = templateriga.Replace("#TDDATAINS#", ClassMain.ParagrafoXMLGiustificato(data))
				templateriga = templateriga.Replace("#TDINSDA#", ClassMain.ParagrafoXMLGiustificato(insda))
				templateriga = templateriga.Replace("#TDASSA#", ClassMain.ParagrafoXMLGiustificato(assa))
				templateriga = templateriga.Replace("#TDTIPOPRIO#", ClassMain.ParagrafoXMLGiustificato(tipop))
				templateriga = templateriga.Replace("#TDDATACOMPL#", ClassMain.ParagrafoXMLGiustificato(datac))
				templateriga = templateriga.Replace("#TDSTATO#", ClassMain.ParagrafoXMLGiustificato(sta))
				templateriga = templateriga.Replace("#TDDESCR#", ClassMain.ParagrafoXMLGiustificato(des))
				templateriga = templateriga.Replace("#TDNOTE#", ClassMain.ParagrafoXMLGiustificato(note))

				sb.Append(templateriga)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Closes the detailed to-do list; it must come after the last XBTD_ElementiToDoRighe call
	''' because it appends to the same builder.
	''' </summary>
	Private Function XBTD_ElementiToDoCoda() As String

		XBTD_ElementiToDoCoda = ""
		Try

			Dim nometemplate As String = "XBTD_ElementiToDoCoda"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatecoda As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatecoda = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				sb.Append(templatecoda)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

#End Region
#Region "Funzioni del Nodo: XBINT - Intestazioni"

	''' <summary>
	''' Appends the page header without a logo: company name and date come from dr, while the labels
	''' "Data:" and "Pagina:" are fixed text put into their own placeholders. With dr Nothing the
	''' header still shows both labels but no company or date.
	''' </summary>
	Private Function XBTD_Intestazione_NoImmagine(ByRef dr As XSalvataggio.IntestazioniRow) As String

		XBTD_Intestazione_NoImmagine = ""
		Try

			Dim nometemplate As String = "XBTD_Intestazione_NoImmagine"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatenoimmagine As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatenoimmagine = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				Dim azienda As String = ""
				Dim datasemplice As String = "Data:"
				Dim datavar As String = ""
				Dim paginasemplice As String = "Pagina:"

				If Not dr Is Nothing Then
					azienda = dr.intAzienda
					datavar = dr.intData
				End If

				' #INTDATA# and #INTDATA_# are distinct tokens, the second having an underscore
				' before the closing #, so filling the label first does not consume the value
				' placeholder.
				templatenoimmagine = templatenoimmagine.Replace("#INTAZIENDA#", ClassMain.ParagrafoXML(azienda))
				templatenoimmagine = templatenoimmagine.Replace("#INTDATA#", ClassMain.ParagrafoXML(datasemplice))
				templatenoimmagine = templatenoimmagine.Replace("#INTDATA_#", ClassMain.ParagrafoXML(datavar))
				templatenoimmagine = templatenoimmagine.Replace("#INTPAG#", ClassMain.ParagrafoXML(paginasemplice))

				sb.Append(templatenoimmagine)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Same header as XBTD_Intestazione_NoImmagine, except that the #INTAZIENDA# slot receives the
	''' markup built by ClassMain.ImmagineXML from fileimmagine, with the company name passed to
	''' that call.
	''' </summary>
	Private Function XBTD_Intestazione_Immagine(ByRef dr As XSalvataggio.IntestazioniRow, ByVal fileimmagine As String) As String

		XBTD_Intestazione_Immagine = ""
		Try

			Dim nometemplate As String = "XBTD_Intestazione_Immagine"
			Dim varRiga As XModulo.VariabiliRow

			Dim templateimmagine As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templateimmagine = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				Dim azienda As String = ""
				Dim datasemplice As String = "Data:"
				Dim datavar As String = ""
				Dim paginasemplice As String = "Pagina:"

				If Not dr Is Nothing Then
					azienda = dr.intAzienda
					datavar = dr.intData
				End If

				' The text placeholders are filled first and the image markup last, so these
				' Replace calls never scan the inserted image markup.
				templateimmagine = templateimmagine.Replace("#INTDATA#", ClassMain.ParagrafoXML(datasemplice))
				templateimmagine = templateimmagine.Replace("#INTDATA_#", ClassMain.ParagrafoXML(datavar))
				templateimmagine = templateimmagine.Replace("#INTPAG#", ClassMain.ParagrafoXML(paginasemplice))

				Dim errore As String = ""
				' errore is filled by ImmagineXML when it reports a problem; the message is only
				' logged, and the header is still appended with whatever ImmagineXML returned.
				templateimmagine = templateimmagine.Replace("#INTAZIENDA#", ClassMain.ImmagineXML(azienda, fileimmagine, 75, 150, "centrato", errore))
				If errore <> "" Then
					ScriviLog(errore)
				End If


				sb.Append(templateimmagine)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

#End Region
#Region "Funzioni del Nodo: XBACK"
#End Region
#Region "Funzioni del Nodo: XBAC - App. Copertina"
	''' <summary>
	''' Appends the opening template of the cover section; it has no placeholders.
	''' </summary>
	Private Function XBAC_Testa() As String

		XBAC_Testa = ""
		Try

			Dim nometemplate As String = "XBAC_Testa"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatestart As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatestart = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				'Aggiunge il template
				sb.Append(templatestart)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Appends the closing template of the cover section; calling it before the cover pieces would
	''' place it ahead of them in sb.
	''' </summary>
	Private Function XBAC_Coda() As String

		XBAC_Coda = ""
		Try

			Dim nometemplate As String = "XBAC_Coda"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatecoda As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatecoda = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				sb.Append(templatecoda)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Appends the zone overview cover without an image: the type text is always the fixed label
	''' "Immagine Generale Zone" and the plant and builder cells are blank, whatever dr holds.
	''' </summary>
	Private Function XBAC_Zone_NoImmagine(ByRef dr As XSalvataggio.CopertineRow) As String

		XBAC_Zone_NoImmagine = ""
		Try

			Dim nometemplate As String = "XBAC_Zone_NoImmagine"
			Dim varriga As XModulo.VariabiliRow

			Dim templatenoimmagine As String = ""
			varriga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varriga IsNot Nothing Then
				templatenoimmagine = ClassMain.PuliziaImpostazioneXML(varriga.varValore, statoStampa.staFontStampa)

				Dim tipo As String = "Immagine Generale Zone"
				Dim impianto As String = ""
				Dim costruttore As String = ""

				templatenoimmagine = templatenoimmagine.Replace("#COPTIPO#", ClassMain.ParagrafoXML(tipo))
				templatenoimmagine = templatenoimmagine.Replace("#COPIMPIANTO#", ClassMain.ParagrafoXML(impianto))
				templatenoimmagine = templatenoimmagine.Replace("#COPCOSTRUTTORE#", ClassMain.ParagrafoXML(costruttore))

				' #COPIMMAGINE# is replaced with an empty string so the raw placeholder does not
				' reach the printed output.
				templatenoimmagine = templatenoimmagine.Replace("#COPIMMAGINE#", "")

				sb.Append(templatenoimmagine)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Appends the main cover without an image; the type comes from statoStampa.staTipoDescrizione
	''' and the title and company from dr, which may be Nothing to leave those two cells blank.
	''' </summary>
	Private Function XBAC_Copertina_NoImmagine(ByRef dr As XSalvataggio.CopertineRow) As String

		XBAC_Copertina_NoImmagine = ""
		Try

			Dim nometemplate As String = "XBAC_Copertina_NoImmagine"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatenoimmagine As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatenoimmagine = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				Dim tipo As String = statoStampa.staTipoDescrizione

				Dim impianto As String = ""
				Dim costruttore As String = ""
				If Not dr Is Nothing Then
					impianto = dr.copTitolo
					costruttore = dr.copAzienda
				End If

				templatenoimmagine = templatenoimmagine.Replace("#COPTIPO#", ClassMain.ParagrafoXML(tipo))
				templatenoimmagine = templatenoimmagine.Replace("#COPIMPIANTO#", ClassMain.ParagrafoXML(impianto))
				templatenoimmagine = templatenoimmagine.Replace("#COPCOSTRUTTORE#", ClassMain.ParagrafoXML(costruttore))

				templatenoimmagine = templatenoimmagine.Replace("#COPIMMAGINE#", "")

				sb.Append(templatenoimmagine)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Image variant of the zone cover: same fixed label and blank fields, with #COPIMMAGINE#
	''' filled by ImmagineXML from fileimmagine using the 400 and 800 arguments and the "centrato"
	''' option, and an empty first argument where the header passes the company name.
	''' </summary>
	Private Function XBAC_Zone_Immagine(ByRef dr As XSalvataggio.CopertineRow, ByVal fileimmagine As String) As String

		XBAC_Zone_Immagine = ""
		Try

			Dim nometemplate As String = "XBAC_Zone_Immagine"
			Dim varRiga As XModulo.VariabiliRow

			Dim templateimmagine As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templateimmagine = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				Dim tipo As String = "Immagine Generale Zone"
				Dim impianto As String = ""
				Dim costruttore As String = ""

				templateimmagine = templateimmagine.Replace("#COPTIPO#", ClassMain.ParagrafoXML(tipo))
				templateimmagine = templateimmagine.Replace("#COPIMPIANTO#", ClassMain.ParagrafoXML(impianto))
				templateimmagine = templateimmagine.Replace("#COPCOSTRUTTORE#", ClassMain.ParagrafoXML(costruttore))

				Dim errore As String = ""
				templateimmagine = templateimmagine.Replace("#COPIMMAGINE#", ClassMain.ImmagineXML("", fileimmagine, 400, 800, "centrato", errore))
				' An image problem is logged but does not stop the cover from being appended.
				If errore <> "" Then
					ScriviLog(errore)
				End If

				sb.Append(templateimmagine)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Image variant of the main cover: fields are taken as in XBAC_Copertina_NoImmagine and the
	''' image is built as in XBAC_Zone_Immagine, with the same arguments.
	''' </summary>
	Private Function XBAC_Copertina_Immagine(ByRef dr As XSalvataggio.CopertineRow, ByVal fileimmagine As String) As String

		XBAC_Copertina_Immagine = ""
		Try

			Dim nometemplate As String = "XBAC_Copertina_Immagine"
			Dim varRiga As XModulo.VariabiliRow

			Dim templateimmagine As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templateimmagine = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				' The type text comes from the print state even when dr is Nothing, so that cell
				' is filled in every case.
				Dim tipo As String = statoStampa.staTipoDescrizione

				Dim impianto As String = ""
				Dim costruttore As String = ""
				If Not dr Is Nothing Then
					impianto = dr.copTitolo
					costruttore = dr.copAzienda
				End If

				templateimmagine = templateimmagine.Replace("#COPTIPO#", ClassMain.ParagrafoXML(tipo))
				templateimmagine = templateimmagine.Replace("#COPIMPIANTO#", ClassMain.ParagrafoXML(impianto))
				templateimmagine = templateimmagine.Replace("#COPCOSTRUTTORE#", ClassMain.ParagrafoXML(costruttore))

				Dim errore As String = ""
				templateimmagine = templateimmagine.Replace("#COPIMMAGINE#", ClassMain.ImmagineXML("", fileimmagine, 400, 800, "centrato", errore))
				If errore <> "" Then
					ScriviLog(errore)
				End If

				sb.Append(templateimmagine)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' The five introductory page functions, Uno to Cinque, each append a fixed template with no
	''' placeholders; their content changes only by editing the stored variable of the same name.
	''' </summary>
	Private Function XBAC_PagineIntroduttiveUno() As String

		XBAC_PagineIntroduttiveUno = ""
		Try


			Dim nometemplate As String = "XBAC_PagineIntroduttiveUno"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatepagintr As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatepagintr = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				sb.Append(templatepagintr)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Second fixed introductory page, appended unchanged after cleanup.
	''' </summary>
	Private Function XBAC_PagineIntroduttiveDue() As String

		XBAC_PagineIntroduttiveDue = ""
		Try

			Dim nometemplate As String = "XBAC_PagineIntroduttiveDue"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatepagintr As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatepagintr = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				sb.Append(templatepagintr)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function


	''' <summary>
	''' Third fixed introductory page, appended unchanged after cleanup.
	''' </summary>
	Private Function XBAC_PagineIntroduttiveTre() As String

		XBAC_PagineIntroduttiveTre = ""
		Try

			Dim nometemplate As String = "XBAC_PagineIntroduttiveTre"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatepagintr As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatepagintr = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				sb.Append(templatepagintr)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Fourth fixed introductory page, appended unchanged after cleanup.
	''' </summary>
	Private Function XBAC_PagineIntroduttiveQuattro() As String

		XBAC_PagineIntroduttiveQuattro = ""
		Try

			Dim nometemplate As String = "XBAC_PagineIntroduttiveQuattro"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatepagintr As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatepagintr = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)


				sb.Append(templatepagintr)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Fifth fixed introductory page, appended unchanged after cleanup.
	''' </summary>
	Private Function XBAC_PagineIntroduttiveCinque() As String

		XBAC_PagineIntroduttiveCinque = ""
		Try

			Dim nometemplate As String = "XBAC_PagineIntroduttiveCinque"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatepagintr As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatepagintr = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				sb.Append(templatepagintr)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Appends the first block of the summary table, filling six placeholders straight from the
	''' arguments: rescomma, copimpianto and intdata go into #RESCOMMA_#, #COPIMPIANTO_# and
	''' #INTDATA_#, and the three type strings go into #T1_#, #T2_# and #T3_# in that order.
	''' Swapping two arguments at the call site swaps those cells without any error.
	''' </summary>
	Private Function XBAC_TabellaRiepilogoUno(ByVal rescomma As String, ByVal copimpianto As String, ByVal intdata As String, ByVal tipopre As String, ByVal tipointermedio As String, ByVal tiposeguito As String) As String

		XBAC_TabellaRiepilogoUno = ""
		Try

			Dim nometemplate As String = "XBAC_TabellaRiepilogoUno"
			Dim varRiga As XModulo.VariabiliRow

			Dim templateintro As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templateintro = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				' The locals are plain copies of the arguments; apart from the ParagrafoXML
				' wrapping, the values reach the template unchanged.
				Dim RESCOMMA_ As String = ""
				Dim COPIMPIANTO_ As String = ""
				Dim INTDATA_ As String = ""
				Dim T1_ As String = ""
				Dim T2_ As String = ""
				Dim T3_ As String = ""

				RESCOMMA_ = rescomma
				COPIMPIANTO_ = copimpianto
				INTDATA_ = intdata
				T1_ = tipopre
				T2_ = tipointermedio
				T3_ = tiposeguito

				templateintro = templateintro.Replace("#RESCOMMA_#", ClassMain.ParagrafoXML(RESCOMMA_))
				templateintro = templateintro.Replace("#COPIMPIANTO_#", ClassMain.ParagrafoXML(COPIMPIANTO_))
				templateintro = templateintro.Replace("#INTDATA_#", ClassMain.ParagrafoXML(INTDATA_))
				templateintro = templateintro.Replace("#T1_#", ClassMain.ParagrafoXML(T1_))
				templateintro = templateintro.Replace("#T2_#", ClassMain.ParagrafoXML(T2_))
				templateintro = templateintro.Replace("#T3_#", ClassMain.ParagrafoXML(T3_))

				sb.Append(templateintro)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' The second to fourth summary blocks are fixed templates appended as is, and the order in
	''' which the caller invokes them sets their order in the document.
	''' </summary>
	Private Function XBAC_TabellaRiepilogoDue() As String

		XBAC_TabellaRiepilogoDue = ""
		Try

			Dim nometemplate As String = "XBAC_TabellaRiepilogoDue"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatecoda As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatecoda = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				sb.Append(templatecoda)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Third fixed summary block, with no placeholders.
	''' </summary>
	Private Function XBAC_TabellaRiepilogoTre() As String

		XBAC_TabellaRiepilogoTre = ""
		Try

			Dim nometemplate As String = "XBAC_TabellaRiepilogoTre"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatecoda As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatecoda = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				sb.Append(templatecoda)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Fourth fixed summary block, with no placeholders.
	''' </summary>
	Private Function XBAC_TabellaRiepilogoQuattro() As String

		XBAC_TabellaRiepilogoQuattro = ""
		Try

			Dim nometemplate As String = "XBAC_TabellaRiepilogoQuattro"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatecoda As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatecoda = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				sb.Append(templatecoda)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

	''' <summary>
	''' Appends the fixed heading of the analysis table; like the other pieces, it goes into sb at
	''' the point where it is called.
	''' </summary>
	Private Function XBAC_TabellaAnalisiTesta() As String

		XBAC_TabellaAnalisiTesta = ""
		Try

			Dim nometemplate As String = "XBAC_TabellaAnalisiTesta"
			Dim varRiga As XModulo.VariabiliRow

			Dim templatecoda As String = ""
			varRiga = ClassMain.dlModulo.dsModulo.Variabili.FindByvarVariabile(nometemplate)
			If varRiga IsNot Nothing Then
				templatecoda = ClassMain.PuliziaImpostazioneXML(varRiga.varValore, statoStampa.staFontStampa)

				sb.Append(templatecoda)
			Else

				Return "Si è verificato un errore interno durante il processo di stampa"

			End If

		Catch ex As Exception
			Return "Si è verificato un errore interno durante il processo di stampa"
		End Try

	End Function

#End Region

#End Region

End Class
