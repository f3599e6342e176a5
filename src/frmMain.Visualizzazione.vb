' Handles what the main form shows when a tree element is selected. ControllerVisualizzazione
' reads the shared ElementoSelezionato, hides every utcMain tab and fills
' DescrizioniElementoSelezionato through CostruisciDescrizioniElemento. It then builds a filtered,
' sorted DataView of the element's children or norms and passes it to the matching Mostra method
' through the form fields dvVisualizzazione or dvNorme. Elements form a chain of section, chapter,
' requirement and comma or paragraph, each named by a comma-joined key of its own type and number
' followed by its ancestors' types and numbers. The same key indexes DescrizioniElementi and is
' compared with tree node Tags to reselect the node, while the nor fields remember the requirement
' whose norms were last loaded.
Option Strict Off
Option Explicit On
Imports System.Windows
Imports System.Data
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports System.Convert
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs the display in a fixed order: demo check, mark handling started, hide tabs and rebuild
	''' descriptions, show the child list, show a single comma or paragraph, load norms, then select
	''' the tree node and mark handling finished. Every branch is chosen only by the eleTipo string
	''' and its subtype code, so an element whose codes match none of them shows no list and only
	''' gets its tabs hidden. Any exception jumps straight to the catch and skips the remaining
	''' steps.
	''' </summary>
	Private Sub ControllerVisualizzazione()
        Dim strCodEs As String
        Dim counter As Integer
        Dim nodoPadreSEZ As TreeNode
        Dim nodoPadreCA As TreeNode
        Dim nodoPadreREQ As TreeNode
        Dim nodoSelezionato As TreeNode
        Dim selection As String
        Dim dvCC As DataView
        Dim dvCV As DataView
        Dim selectionCV As String
        Dim dvRC As DataView
        Dim selectionRC As String
        Dim dvRV As DataView
        Dim selectionRV As String
        Dim dvPar As DataView
        Dim selectionPar As String
        Dim dvCom As DataView
        Dim selectionCom As String
        Dim dvNormeRC As DataView
        Dim selectionNormeRC As String
        Dim dvNormeRV As DataView
        Dim selectionNormeRV As String

        Dim i As Integer
        Dim u As Integer
        Dim k As Integer
        Dim f As Integer

        'SE APPLICATIVO DEMO CONTROLLO SE SELEZIONATO ELEMENTO CHE NON POSSONO VISUALIZZARE 
        Try
            ' In demo mode an element not allowed there sends the tree selection back to the first
            ' root node. The method stops only when IsVersioneDemoConMessaggio returns True;
            ' otherwise it carries on with whatever ElementoSelezionato now holds.
            If (IsVersioneDemo() = True) Then
                If (IsElementoValidoinVersioneDemo() = False) Then
                    Me.ObjTree.SelectedNode = Me.ObjTree.Nodes(0)
                    If (IsVersioneDemoConMessaggio() = True) Then
                        Exit Sub
                    End If
                End If
            End If

            ' Avviata 1 and Terminata 0 mark handling in progress. Both are flipped back at the
            ' end of the Try, but the catch sets only Terminata, so after an exception Avviata
            ' stays 1.
            ElementoSelezionato.eleVisualizzazioneGestioneAvviata = 1
            ElementoSelezionato.eleVisualizzazioneGestioneTerminata = 0
            ' Tabs are hidden and the description strings are rebuilt before any Mostra call runs,
            ' so neither carries over from the previously selected element.
            Me.ResetUtcMain()
            Me.CostruisciDescrizioniElemento()

            '************************************************************************************************************************************************
            '																VISUALIZZA LISTE 
            '************************************************************************************************************************************************

            '	VISUALIZZA LISTVIEW CAPITOLI SE L'ELEMENTO SELEZIONATO e' UNA SEZIONE
            '======================================================================
            If ElementoSelezionato.eleTipo = "SEZIONE" Then

                'SE SEZIONE E' "COMPILAZIONE" VISUALIZZA CAPITOLI "COMPILATIVI"
                If ElementoSelezionato.eleTipoSezione = "SEC" Then

                    ' A section lists its chapters: the CapitoliCompilativi rows whose sezNumero
                    ' equals the section number as text, ordered by ccOrdine, with CurrentRows
                    ' leaving out deleted rows. For example eleSezione "2" gives the filter
                    ' sezNumero = '2'.
                    selection = "sezNumero = '" & ElementoSelezionato.eleSezione & "'"
                    dvCC = New DataView(Me.dsModulo.Tables("CapitoliCompilativi"), selection, "ccOrdine", DataViewRowState.CurrentRows)
                    ' dvVisualizzazione is a form field, so it has to be assigned before the
                    ' Mostra method is called; every list branch below reuses the same field.
                    dvVisualizzazione = dvCC
                    Call MostraListViewCapitoli()
                End If

                'SE SEZIONE E' "VALUTAZIONE" VISUALIZZA CAPITOLI "VALUTATIVI"
                If ElementoSelezionato.eleTipoSezione = "SEV" Then

                    ' Same as the compilation branch but over CapitoliValutativi sorted by
                    ' cvOrdine. The two If blocks are independent, so a section type other than
                    ' SEC or SEV shows no chapter list.
                    selectionCV = "sezNumero = '" & ElementoSelezionato.eleSezione & "'"
                    dvCV = New DataView(Me.dsModulo.Tables("CapitoliValutativi"), selectionCV, "cvOrdine", DataViewRowState.CurrentRows)
                    dvVisualizzazione = dvCV
                    Call MostraListViewCapitoli()
                End If

            End If
            '	FINE VISUALIZZA LISTVIEW CAPITOLI SE L'ELEMENTO SELEZIONATO e' UNA SEZIONE
            '================================================================================


            '	VISUALIZZA LISTVIEW REQUISITI SE L'ELEMENTO SELEZIONATO e' UN CAPITOLO
            '================================================================================
            If ElementoSelezionato.eleTipo = "CAPITOLO" Then

                'SE CAPITOLO E' COMPILAZIONE VISUALIZZA REQUISITI "COMPILATIVI"
                If ElementoSelezionato.eleTipoCapitolo = "CAC" Then
                    ' A chapter lists its requirements matched on both section and chapter number,
                    ' so a chapter 3 under another section is not included; section 1, chapter 3
                    ' gives sezNumero = '1' and ccNumero = '3'.
                    selectionRC = "sezNumero = '" & ElementoSelezionato.eleSezione & "' and ccNumero = '" & ElementoSelezionato.eleCapitolo & "'"
                    dvRC = New DataView(Me.dsModulo.Tables("RequisitiCompilativi"), selectionRC, "rcOrdine", DataViewRowState.CurrentRows)
                    dvVisualizzazione = dvRC
                    Call MostraListViewRequisiti()
                End If

                'SE CAPITOLO E' VALUTAZIONE VISUALIZZA REQUISITI "VALUTATIVI"
                If ElementoSelezionato.eleTipoCapitolo = "CAV" Then
                    ' Evaluation chapters use the cv and rv column names in place of cc and rc,
                    ' with the same section-plus-chapter matching.
                    selectionRV = "sezNumero = '" & ElementoSelezionato.eleSezione & "' and cvNumero = '" & ElementoSelezionato.eleCapitolo & "'"
                    dvRV = New DataView(Me.dsModulo.Tables("RequisitiValutativi"), selectionRV, "rvOrdine", DataViewRowState.CurrentRows)
                    dvVisualizzazione = dvRV
                    Call MostraListViewRequisiti()
                End If

            End If
            '	FINE VISUALIZZA REQUISITI SE L'ELEMENTO SELEZIONATO e' UN CAPITOLO
            '===================================================================

            '	VISUALIZZA LISTVIEW PARAGRAFI O COMMA SE L'ELEMENTO SELEZIONATO e' UNA REQUISITI
            '===================================================================================
            If ElementoSelezionato.eleTipo = "REQUISITO" Then

                'SE REQUISITO E' DI TIPO COMPILATIVO VISUALIZZA I PARAGRAFI
                If ElementoSelezionato.eleTipoRequisito = "REC" Then
                    ' A compilation requirement lists its paragraphs, filtered on the full
                    ' section, chapter and requirement path and sorted by parOrdine.
                    selectionPar = "sezNumero = '" & ElementoSelezionato.eleSezione & "' and ccNumero = '" & ElementoSelezionato.eleCapitolo & "' and rcNumero = '" & ElementoSelezionato.eleRequisito & "'"
                    dvPar = New DataView(Me.dsModulo.Tables("Paragrafi"), selectionPar, "parOrdine", DataViewRowState.CurrentRows)
                    dvVisualizzazione = dvPar
                    Call MostraListViewParagrafi()
                End If

                'SE REQUISITO E' DI TIPO VALUTATIVO VISUALIZZA I COMMI
                If ElementoSelezionato.eleTipoRequisito = "REV" Then
                    ' An evaluation requirement lists its commi instead, filtered on the cv and rv
                    ' path and sorted by comOrdine.
                    selectionCom = "sezNumero = '" & ElementoSelezionato.eleSezione & "' and cvNumero = '" & ElementoSelezionato.eleCapitolo & "' and rvNumero = '" & ElementoSelezionato.eleRequisito & "'"
                    dvCom = New DataView(Me.dsModulo.Tables("Commi"), selectionCom, "comOrdine", DataViewRowState.CurrentRows)
                    dvVisualizzazione = dvCom
                    Call MostraListViewCommi()
                End If

            End If
            '	FINE VISUALIZZA LISTVIEW PARAGRAFI O COMMA SE L'ELEMENTO SELEZIONATO e' UNA REQUISITI
            '=======================================================================================


            '************************************************************************************************************************************************
            '																VISUALIZZA LISTE
            '************************************************************************************************************************************************

            '************************************************************************************************************************************************
            '																VISUALIZZA PARAGRAFI O COMMA
            '************************************************************************************************************************************************

            '  VISUALIZZA PARAGRAFO COMMA SE L'ELEMENTO SELEZIONATO e' UN COMMA 
            '=====================================================
            If (ElementoSelezionato.eleTipo = "COMMA") Then
                ' A comma or paragraph has no child list; it is shown on its own, after the
                ' description strings were rebuilt above.
                Call MostraComma()
            End If
            '  FINE VISUALIZZA PARAGRAFO COMMA SE L'ELEMENTO SELEZIONATO e' UN COMMA 
            '========================================================================

            '  VISUALIZZA PARAGRAFO COMMA SE L'ELEMENTO SELEZIONATO e' UN PARAGRAFO
            '======================================================================
            If (ElementoSelezionato.eleTipo = "PARAGRAFO") Then
                Call MostraParagrafo()

            End If
            '  FINE VISUALIZZA PARAGRAFO COMMA SE L'ELEMENTO SELEZIONATO e' UN PARAGRAFO
            '=========================================================================

            '************************************************************************************************************************************************
            '																VISUALIZZA PARAGRAFI O COMMA
            '************************************************************************************************************************************************

            '************************************************************************************************************************************************
            '																VISUALIZZA NORME
            '************************************************************************************************************************************************


            If (ElementoSelezionato.eleTipo = "REQUISITO" Or ElementoSelezionato.eleTipo = "COMMA" Or ElementoSelezionato.eleTipo = "PARAGRAFO") Then

                ' Norms are cached per requirement. When the six-part requirement path equals the
                ' one stored in the nor fields, the reload is skipped and the norms already shown
                ' stay. Moving from one paragraph to another of the same requirement matches here,
                ' because comma and paragraph numbers are not part of the comparison. The tree
                ' selection after fine still runs.
                If (ElementoSelezionato.eleTipoSezione = ElementoSelezionato.norTipoSezione And ElementoSelezionato.eleSezione = ElementoSelezionato.norSezione And ElementoSelezionato.eleTipoCapitolo = ElementoSelezionato.norTipoCapitolo And ElementoSelezionato.eleCapitolo = ElementoSelezionato.norCapitolo And ElementoSelezionato.eleTipoRequisito = ElementoSelezionato.norTipoRequisito And ElementoSelezionato.eleRequisito = ElementoSelezionato.norRequisito) Then
                    GoTo fine
                Else
                    ' For a new requirement the detail box is cleared and the nor fields take the
                    ' current path, so the next call with the same path goes straight to fine.
                    Me.rtbNormeDettaglio.Text = ""
                    ElementoSelezionato.norTipoSezione = ElementoSelezionato.eleTipoSezione
                    ElementoSelezionato.norSezione = ElementoSelezionato.eleSezione
                    ElementoSelezionato.norTipoCapitolo = ElementoSelezionato.eleTipoCapitolo
                    ElementoSelezionato.norCapitolo = ElementoSelezionato.eleCapitolo
                    ElementoSelezionato.norTipoRequisito = ElementoSelezionato.eleTipoRequisito
                    ElementoSelezionato.norRequisito = ElementoSelezionato.eleRequisito

                End If

                ' The norms table is chosen by section type: SEC reads the compilation table with
                ' cc and rc columns, and any other value reads the evaluation table with cv and rv
                ' columns. Only rows whose npParagrafo is '0' are kept, sorted by norUnicei, then
                ' norEn, norIso, norNumero, norRevisione and npParagrafo.
                If (ElementoSelezionato.eleTipoSezione = "SEC") Then
                    selectionNormeRC = "sezNumero = '" & ElementoSelezionato.eleSezione & "' and ccNumero = '" & ElementoSelezionato.eleCapitolo & "' and rcNumero = '" & ElementoSelezionato.eleRequisito & "' and npParagrafo = '0'"
                    dvNormeRC = New DataView(Me.dsModulo.Tables("NormeParagrafi_RequisitiCompilativi"), selectionNormeRC, "norUnicei, norEn, norIso, norNumero, norRevisione, npParagrafo", DataViewRowState.CurrentRows)
                    ' As with dvVisualizzazione, the view is stored in the form field dvNorme
                    ' before MostraNorme is called.
                    dvNorme = dvNormeRC
                    Call MostraNorme()


                Else
                    selectionNormeRV = "sezNumero = '" & ElementoSelezionato.eleSezione & "' and cvNumero = '" & ElementoSelezionato.eleCapitolo & "' and rvNumero = '" & ElementoSelezionato.eleRequisito & "' and npParagrafo = '0'"
                    dvNormeRV = New DataView(Me.dsModulo.Tables("NormeParagrafi_RequisitiValutativi"), selectionNormeRV, "norUnicei, norEn, norIso, norNumero, norRevisione, npParagrafo", DataViewRowState.CurrentRows)
                    dvNorme = dvNormeRV
                    Call MostraNorme()
                End If
            End If
' Reached after loading norms, straight from the cache check, or by falling through for elements
' that have no norms.
fine:
            '************************************************************************************************************************************************
            '																VISUALIZZA NORME
            '************************************************************************************************************************************************

            '************************************************************************************************************************************************
            '																PREDISPONI PER SELEZIONE NODO ALBERO
            '************************************************************************************************************************************************
            If ElementoSelezionato.eleTipo = "SEZIONE" Then
                ' strCodEs rebuilds the element's tree key: its own type and number first, then
                ' each ancestor's type and number from the section downwards. A chapter of type
                ' CAC, number 3 under section SEC 1 gives "CAC,3,SEC,1". It must equal the text of
                ' the node's Tag exactly for the search below to find it.
                strCodEs = ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione
            End If
            If ElementoSelezionato.eleTipo = "CAPITOLO" Then
                strCodEs = ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione
            End If
            If ElementoSelezionato.eleTipo = "REQUISITO" Then
                strCodEs = ElementoSelezionato.eleTipoRequisito & "," & ElementoSelezionato.eleRequisito & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione & "," & ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo
            End If
            If ElementoSelezionato.eleTipo = "COMMA" Then
                ' Commi and paragraphs carry the full section, chapter and requirement path after
                ' their own type and number.
                strCodEs = ElementoSelezionato.eleTipoComma & "," & ElementoSelezionato.eleComma & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione & "," & ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo & "," & ElementoSelezionato.eleTipoRequisito & "," & ElementoSelezionato.eleRequisito
            End If
            If ElementoSelezionato.eleTipo = "PARAGRAFO" Then
                strCodEs = ElementoSelezionato.eleTipoParagrafo & "," & ElementoSelezionato.eleParagrafo & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione & "," & ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo & "," & ElementoSelezionato.eleTipoRequisito & "," & ElementoSelezionato.eleRequisito
            End If


            ' counter works as a found flag: once it is 1, every loop level exits at its next
            ' check. The search visits roots, their children, grandchildren and
            ' great-grandchildren in depth-first order, so the first Tag match in that order wins
            ' and nodes below the fourth level are never checked. The new TreeNode objects are
            ' only initial values, replaced as each real node is visited.
            counter = 0
            nodoPadreSEZ = New TreeNode
            nodoPadreCA = New TreeNode
            nodoPadreREQ = New TreeNode
            nodoSelezionato = New TreeNode
            For i = 0 To Me.ObjTree.Nodes.Count - 1
                If (counter = 1) Then
                    Exit For
                End If
                nodoPadreSEZ = Me.ObjTree.Nodes(i)
                ' Tag.ToString() is called on every visited node, so a node without a Tag raises
                ' an exception that ends the method in the catch.
                If (Me.ObjTree.Nodes(i).Tag.ToString() = strCodEs) Then
                    counter = 1
                    nodoSelezionato = Me.ObjTree.Nodes(i)
                End If
                For u = 0 To nodoPadreSEZ.Nodes.Count - 1
                    If (counter = 1) Then
                        Exit For
                    End If
                    nodoPadreCA = nodoPadreSEZ.Nodes(u)
                    If (nodoPadreSEZ.Nodes(u).Tag.ToString() = strCodEs) Then
                        counter = 1
                        nodoSelezionato = nodoPadreSEZ.Nodes(u)
                    End If
                    For k = 0 To nodoPadreCA.Nodes.Count - 1
                        If (counter = 1) Then
                            Exit For
                        End If
                        nodoPadreREQ = nodoPadreCA.Nodes(k)
                        If (nodoPadreCA.Nodes(k).Tag.ToString() = strCodEs) Then
                            counter = 1
                            nodoSelezionato = nodoPadreCA.Nodes(k)
                        End If
                        For f = 0 To nodoPadreREQ.Nodes.Count - 1
                            If (counter = 1) Then
                                Exit For
                            End If
                            If (nodoPadreREQ.Nodes(f).Tag.ToString() = strCodEs) Then
                                counter = 1
                                nodoSelezionato = nodoPadreREQ.Nodes(f)
                            End If
                        Next
                    Next
                Next
            Next
            ' Only a found node is selected and scrolled into view, with its parents expanded by
            ' EnsureVisible; when no Tag matches, the tree selection stays as it was.
            If (counter = 1) Then
                Me.ObjTree.SelectedNode = nodoSelezionato
                nodoSelezionato.EnsureVisible()
            End If


            ' Reached only when every step succeeded; the flags return to the idle pair that
            ' ResetElementoSelezionato also sets.
            ElementoSelezionato.eleVisualizzazioneGestioneTerminata = 1
            ElementoSelezionato.eleVisualizzazioneGestioneAvviata = 0

        Catch ex As System.Exception
            ' The exception is otherwise swallowed: no message is shown and the display stays as
            ' far as it got.
            ElementoSelezionato.eleVisualizzazioneGestioneTerminata = 1
        End Try
    End Sub
    ''' <summary>
    ''' Fills DescrizioniElementoSelezionato with the description of the selected element and of
    ''' each ancestor, looked up in DescrizioniElementi by the same comma-joined keys the tree Tags
    ''' use. The fields are emptied first, so levels below the element's own stay empty; a chapter,
    ''' for example, sets only the section and chapter descriptions. Any exception is swallowed,
    ''' which keeps the fields set before the failure and leaves the rest empty.
    ''' </summary>
    Private Sub CostruisciDescrizioniElemento()
        Dim strCodEsSez As String
        Dim strKeyCap As String
        Dim strKeyReq As String
        Dim strKeyCom As String
        Dim strKeyPar As String
        Try
            Call Me.ResetDescrizioniElementoSelezionato()

            strCodEsSez = ""

            strKeyCap = ""
            strKeyReq = ""
            strKeyCom = ""
            strKeyPar = ""


            If (ElementoSelezionato.eleTipo = "SEZIONE") Then
                strCodEsSez = ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione
                ' A section key has only two parts because a section has no ancestors; CType turns
                ' the stored entry into the text kept in the description field.
                DescrizioniElementoSelezionato.deseleSezione = CType(DescrizioniElementi(strCodEsSez), String)
            End If
            If (ElementoSelezionato.eleTipo = "CAPITOLO") Then
                strCodEsSez = ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione
                strKeyCap = ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione

                DescrizioniElementoSelezionato.deseleSezione = CType(DescrizioniElementi(strCodEsSez), String)
                DescrizioniElementoSelezionato.deseleCapitolo = CType(DescrizioniElementi(strKeyCap), String)
            End If
            If (ElementoSelezionato.eleTipo = "REQUISITO") Then
                strCodEsSez = ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione
                strKeyCap = ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione
                strKeyReq = ElementoSelezionato.eleTipoRequisito & "," & ElementoSelezionato.eleRequisito & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione & "," & ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo
                DescrizioniElementoSelezionato.deseleSezione = CType(DescrizioniElementi(strCodEsSez), String)
                DescrizioniElementoSelezionato.deseleCapitolo = CType(DescrizioniElementi(strKeyCap), String)
                DescrizioniElementoSelezionato.deseleRequisito = CType(DescrizioniElementi(strKeyReq), String)
            End If
            If (ElementoSelezionato.eleTipo = "COMMA") Then
                strCodEsSez = ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione
                strKeyCap = ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione
                strKeyReq = ElementoSelezionato.eleTipoRequisito & "," & ElementoSelezionato.eleRequisito & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione & "," & ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo
                strKeyCom = ElementoSelezionato.eleTipoComma & "," & ElementoSelezionato.eleComma & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione & "," & ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo & "," & ElementoSelezionato.eleTipoRequisito & "," & ElementoSelezionato.eleRequisito
                DescrizioniElementoSelezionato.deseleSezione = CType(DescrizioniElementi(strCodEsSez), String)
                DescrizioniElementoSelezionato.deseleCapitolo = CType(DescrizioniElementi(strKeyCap), String)
                DescrizioniElementoSelezionato.deseleRequisito = CType(DescrizioniElementi(strKeyReq), String)
                DescrizioniElementoSelezionato.deseleComma = CType(DescrizioniElementi(strKeyCom), String)
                ' A requirement holds either paragraphs or commi, so the comma branch blanks the
                ' paragraph description and the paragraph branch blanks the comma description.
                DescrizioniElementoSelezionato.deselePararagrafo = ""
            End If

            If (ElementoSelezionato.eleTipo = "PARAGRAFO") Then
                strCodEsSez = ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione
                strKeyCap = ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione
                strKeyReq = ElementoSelezionato.eleTipoRequisito & "," & ElementoSelezionato.eleRequisito & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione & "," & ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo
                strKeyPar = ElementoSelezionato.eleTipoParagrafo & "," & ElementoSelezionato.eleParagrafo & "," & ElementoSelezionato.eleTipoSezione & "," & ElementoSelezionato.eleSezione & "," & ElementoSelezionato.eleTipoCapitolo & "," & ElementoSelezionato.eleCapitolo & "," & ElementoSelezionato.eleTipoRequisito & "," & ElementoSelezionato.eleRequisito
                DescrizioniElementoSelezionato.deseleSezione = CType(DescrizioniElementi(strCodEsSez), String)
                DescrizioniElementoSelezionato.deseleCapitolo = CType(DescrizioniElementi(strKeyCap), String)
                DescrizioniElementoSelezionato.deseleRequisito = CType(DescrizioniElementi(strKeyReq), String)
                DescrizioniElementoSelezionato.deselePararagrafo = CType(DescrizioniElementi(strKeyPar), String)
                DescrizioniElementoSelezionato.deseleComma = ""
            End If

        Catch ex As System.Exception
        End Try


    End Sub

    ''' <summary>
    ''' Hides every tab of utcMain; a tab becomes visible again only if a later display step shows
    ''' it.
    ''' </summary>
    Private Sub ResetUtcMain()
        Dim i As Integer
        For i = 0 To Me.utcMain.Tabs.Count - 1
            utcMain.Tabs(i).Visible = False
        Next
    End Sub
	
	''' <summary>
	''' Returns the selection to an empty, idle state: all codes blank, Avviata 0 and Terminata 1.
	''' Blanking the nor fields means any requirement whose path has a non-empty part no longer
	''' matches the cached norms path, so ControllerVisualizzazione reloads its norms.
	''' </summary>
	Private Sub ResetElementoSelezionato()
		ElementoSelezionato.eleCapitolo = ""
		ElementoSelezionato.eleComma = ""
		ElementoSelezionato.eleParagrafo = ""
		ElementoSelezionato.eleRequisito = ""
		ElementoSelezionato.eleSezione = ""
		ElementoSelezionato.eleTipo = ""
		ElementoSelezionato.eleTipoCapitolo = ""
		ElementoSelezionato.eleTipoComma = ""
		ElementoSelezionato.eleTipoParagrafo = ""
		ElementoSelezionato.eleTipoRequisito = ""
		ElementoSelezionato.eleTipoSezione = ""
		ElementoSelezionato.eleVisualizzazioneGestioneAvviata = 0
		ElementoSelezionato.eleVisualizzazioneGestioneTerminata = 1
		ElementoSelezionato.norCapitolo = ""
		ElementoSelezionato.norRequisito = ""
		ElementoSelezionato.norSezione = ""
		ElementoSelezionato.norTipoCapitolo = ""
		ElementoSelezionato.norTipoRequisito = ""
		ElementoSelezionato.norTipoSezione = ""
	End Sub

    ''' <summary>
    ''' Blanks the five description fields. CostruisciDescrizioniElemento calls it first, so the
    ''' levels it does not fill stay empty.
    ''' </summary>
    Private Sub ResetDescrizioniElementoSelezionato()
        DescrizioniElementoSelezionato.deseleCapitolo = ""
        DescrizioniElementoSelezionato.deseleComma = ""
        DescrizioniElementoSelezionato.deselePararagrafo = ""
        DescrizioniElementoSelezionato.deseleRequisito = ""
        DescrizioniElementoSelezionato.deseleSezione = ""

    End Sub

    ''' <summary>
    ''' Empties the whole description lookup; after this, none of the keys used by
    ''' CostruisciDescrizioniElemento has an entry until the lookup is filled again.
    ''' </summary>
    Private Sub ResetDescrizioniElementi()
        DescrizioniElementi.Clear()

    End Sub

End Class
