' Fills the main form's drill-down lists for chapters, requirements, paragraphs, clauses and
' standards from the shared DataViews dvVisualizzazione and dvNorme, and launches external
' programs whose paths are set in AppPreferenze. Each level follows one pattern: a Mostra method
' fills a summary list from DescrizioniElementoSelezionato, fills the detail list, and makes that
' level's tab in utcMain visible. A double-click on a detail row reads the row at the same index
' of dvVisualizzazione. It then writes the chosen level's type code, number and eleTipo into
' ElementoSelezionato and calls ControllerVisualizzazione. The type code written at one level
' (CAC/CAV, REC/REV) decides which column names and which rows the next level's list and handler
' use.
Imports System.IO
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "
#End Region

    ''' <summary>
    ''' Launches the program whose path is stored in AppPreferenze when the feature flag equals 1. A
    ''' flag of any other value, a path that File.Exists rejects (an empty or null path included)
    ''' and any exception while starting each end in an exclamation box instead, with no retry.
    ''' </summary>
    Private Sub EsecuzioneProgrammaEsterno()
        Try
            If AppPreferenze.abilitaProgrammaEsterno = 1 Then
                If File.Exists(AppPreferenze.abilitaProgrammaEsternoApp) Then
                    ' With UseShellExecute set to True the configured path can be a document
                    ' opened by its associated program as well as an executable; the arguments
                    ' string is passed unchanged.
                    Dim processo As New ProcessStartInfo
                    processo.FileName = AppPreferenze.abilitaProgrammaEsternoApp
                    processo.Arguments = AppPreferenze.abilitaProgrammaEsternoPar
                    processo.UseShellExecute = True
                    ' The working directory is whatever ScorporaFilePercorso returns for the same
                    ' program path with mode 2, so the launched program does not inherit this
                    ' application's current directory.
                    processo.WorkingDirectory = ScorporaFilePercorso(AppPreferenze.abilitaProgrammaEsternoApp, 2)
                    Process.Start(processo)
                Else
                    ' Reached when the flag is 1 but File.Exists is false for the configured path.
                    MessageBox.Show("Questa versione del software non è abilitata alla visualizzazionee della guida alla redazione del manuale istruzioni", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                End If
            Else
                MessageBox.Show("Il collegamento al file di guida alla redazione del manuale istruzioni non è stato abilitato nelle preferenze del software", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            ' Any exception from ScorporaFilePercorso or from Process.Start lands here and shows
            ' the same text as the disabled-flag branch, so the user sees no difference between
            ' the two cases.
            MessageBox.Show("Il collegamento al file di guida alla redazione del manuale istruzioni non è stato abilitato nelle preferenze del software", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

#Region "Capitoli"
    ''' <summary>
    ''' Entry point for the chapter level: summary first, then the detail list, then tab 0 is shown.
    ''' Callers must have loaded dvVisualizzazione with chapter rows and set eleTipoSezione
    ''' beforehand, since both fill methods read them.
    ''' </summary>
    Private Sub MostraListViewCapitoli()
        PopolaListViewCapitoliRiepilogo()
        PopolaListViewCapitoli()
        utcMain.Tabs(0).Visible = True
    End Sub

    ''' <summary>
    ''' Rebuilds lsvCapitoli from dvVisualizzazione, one item per row in row order, so whenever
    ''' items are added list index i matches view row i; the double-click handler relies on that
    ''' match.
    ''' </summary>
    Private Sub PopolaListViewCapitoli()
        Dim myListItem As System.Windows.Forms.ListViewItem
        Dim myListItemVersioni As System.Windows.Forms.ListViewItem
        ' Clear removes columns as well as items, so both columns are re-added on every call.
        lsvCapitoli.Clear()
        lsvCapitoli.Columns.Add("", 100, HorizontalAlignment.Left)
        ' The second column takes the remaining width less 20 pixels; with a list 500 pixels wide
        ' it gets 500 - 100 - 20 = 380.
        lsvCapitoli.Columns.Add("", lsvCapitoli.Width - 100 - 20, HorizontalAlignment.Left)
        For i As Integer = 0 To dvVisualizzazione.Count - 1
            ' eleTipoSezione picks the column set: SEC reads the cc columns, SEV the cv columns.
            ' It does not change inside the loop, so either every row is added or, for any other
            ' code, none, leaving an empty list.
            If ElementoSelezionato.eleTipoSezione = "SEC" Then
                ' The second constructor argument is an image index, replaced just below by the
                ' fixed chapter icon 1, so every row shows the same icon.
                myListItem = New System.Windows.Forms.ListViewItem(" Capitolo " & dvVisualizzazione(i)("ccNumero").ToString, i)
                myListItem.SubItems.Add(dvVisualizzazione(i)("ccTitolo").ToString)
                myListItem.ImageIndex = 1
                lsvCapitoli.Items.Add(myListItem)
            End If
            If ElementoSelezionato.eleTipoSezione = "SEV" Then
                myListItemVersioni = New System.Windows.Forms.ListViewItem(" Capitolo " & dvVisualizzazione(i)("cvNumero").ToString, i)
                myListItemVersioni.SubItems.Add(dvVisualizzazione(i)("cvTitolo").ToString)
                myListItemVersioni.ImageIndex = 1
                lsvCapitoli.Items.Add(myListItemVersioni)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Turns a chapter double-click into navigation by recording the chapter and its type code and
    ''' handing control to ControllerVisualizzazione; it acts only when the completion flag is 1.
    ''' </summary>
    Private Sub lsvCapitoli_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvCapitoli.DoubleClick
        Try
            If ElementoSelezionato.eleVisualizzazioneGestioneTerminata = 1 Then 'Solo se è attivo il ciclo visualizzaGestione termina, significa che ho scattato un evento atteso
                ' The index of the first selected item doubles as the row number in
                ' dvVisualizzazione. With no selection SelectedItems(0) throws, the empty Catch
                ' absorbs it and nothing changes.
                Dim posizione As Integer = lsvCapitoli.SelectedItems(0).Index
                If ElementoSelezionato.eleTipoSezione = "SEC" Then
                    ' CAC here, or CAV in the SEV branch, is the code PopolaListViewRequisiti and
                    ' lsvRequisiti_DoubleClick later test to choose between rc and rv columns.
                    ElementoSelezionato.eleTipoCapitolo = "CAC"
                    ' The number is read as text from the same view that filled the list, so the
                    ' view must hold the same rows in the same order as when the list was filled.
                    ElementoSelezionato.eleCapitolo = dvVisualizzazione(posizione)("ccNumero").ToString
                    ElementoSelezionato.eleTipo = "CAPITOLO"
                    ControllerVisualizzazione()
                End If
                If ElementoSelezionato.eleTipoSezione = "SEV" Then
                    ElementoSelezionato.eleTipoCapitolo = "CAV"
                    ElementoSelezionato.eleCapitolo = dvVisualizzazione(posizione)("cvNumero").ToString
                    ElementoSelezionato.eleTipo = "CAPITOLO"
                    ControllerVisualizzazione()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the one-column breadcrumb shared by every level, listing the section, chapter,
    ''' requirement, paragraph and clause descriptions in that order. Each entry is added only when
    ''' its description is non-empty, with icons 0, 1, 2, 4 and 3 matching the detail lists, so
    ''' deeper entries left empty are simply skipped.
    ''' </summary>
    Private Sub PopolaListViewCapitoliRiepilogo()
        Dim myListItem As System.Windows.Forms.ListViewItem
        lsvCapitoliRiepilogo.Clear()
        ' The single column spans the list width minus 22 pixels, e.g. 300 - 22 = 278 for a
        ' 300-pixel list.
        lsvCapitoliRiepilogo.Columns.Add("", lsvCapitoliRiepilogo.Width - 22, HorizontalAlignment.Left)
        If DescrizioniElementoSelezionato.deseleSezione <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleSezione)
            myListItem.ImageIndex = 0
            lsvCapitoliRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deseleCapitolo <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleCapitolo)
            myListItem.ImageIndex = 1
            lsvCapitoliRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deseleRequisito <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleRequisito)
            myListItem.ImageIndex = 2
            lsvCapitoliRiepilogo.Items.Add(myListItem)
        End If
        ' The paragraph entry uses icon 4 and the clause entry icon 3, the same indices
        ' PopolaListViewParagrafi and PopolaListViewCommi assign.
        If DescrizioniElementoSelezionato.deselePararagrafo <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deselePararagrafo)
            myListItem.ImageIndex = 4
            lsvCapitoliRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deseleComma <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleComma)
            myListItem.ImageIndex = 3
            lsvCapitoliRiepilogo.Items.Add(myListItem)
        End If
    End Sub
#End Region

#Region "Requisiti"
    ''' <summary>
    ''' Requirement level: same sequence as for chapters, ending by showing tab 1.
    ''' PopolaListViewRequisiti depends on the eleTipoCapitolo value set by the chapter
    ''' double-click.
    ''' </summary>
    Private Sub MostraListViewRequisiti()
        PopolaListViewRequisitiRiepilogo()
        PopolaListViewRequisiti()
        utcMain.Tabs(1).Visible = True
    End Sub

    ''' <summary>
    ''' Rebuilds lsvRequisiti from dvVisualizzazione with a 130-pixel first column. CAC selects the
    ''' rc columns, CAV the rv columns, and any other code yields an empty list.
    ''' </summary>
    Private Sub PopolaListViewRequisiti()
        Dim myListItem As System.Windows.Forms.ListViewItem
        Dim myListItemVersioni As System.Windows.Forms.ListViewItem
        lsvRequisiti.Clear()
        lsvRequisiti.Columns.Add("", 130, HorizontalAlignment.Left)
        ' With a 500-pixel list the title column gets 500 - 130 - 20 = 350.
        lsvRequisiti.Columns.Add("", lsvRequisiti.Width - 130 - 20, HorizontalAlignment.Left)
        For i As Integer = 0 To dvVisualizzazione.Count - 1
            If ElementoSelezionato.eleTipoCapitolo = "CAC" Then
                myListItem = New System.Windows.Forms.ListViewItem(" Requisito " & dvVisualizzazione(i)("rcNumero").ToString, i)
                myListItem.SubItems.Add(dvVisualizzazione(i)("rcTitolo").ToString)
                myListItem.ImageIndex = 2
                lsvRequisiti.Items.Add(myListItem)
            End If
            If ElementoSelezionato.eleTipoCapitolo = "CAV" Then
                myListItemVersioni = New System.Windows.Forms.ListViewItem(" Requisito " & dvVisualizzazione(i)("rvNumero").ToString, i)
                myListItemVersioni.SubItems.Add(dvVisualizzazione(i)("rvTitolo").ToString)
                myListItemVersioni.ImageIndex = 2
                lsvRequisiti.Items.Add(myListItemVersioni)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Requirement double-click. The code written here, REC or REV, decides the next level, since
    ''' paragraphs are listed only under REC and clauses only under REV.
    ''' </summary>
    Private Sub lsvRequisiti_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvRequisiti.DoubleClick
        Try
            If ElementoSelezionato.eleVisualizzazioneGestioneTerminata = 1 Then 'Solo se è attivo il ciclo visualizzaGestione termina, significa che ho scattato un evento atteso
                ' Same index-to-row rule as for chapters; an empty selection throws and the empty
                ' Catch leaves the state unchanged.
                Dim posizione As Integer = lsvRequisiti.SelectedItems(0).Index
                If ElementoSelezionato.eleTipoCapitolo = "CAC" Then
                    ElementoSelezionato.eleTipoRequisito = "REC"
                    ElementoSelezionato.eleRequisito = dvVisualizzazione(posizione)("rcNumero").ToString
                    ElementoSelezionato.eleTipo = "REQUISITO"
                    ControllerVisualizzazione()
                End If
                If ElementoSelezionato.eleTipoCapitolo = "CAV" Then
                    ElementoSelezionato.eleTipoRequisito = "REV"
                    ElementoSelezionato.eleRequisito = dvVisualizzazione(posizione)("rvNumero").ToString
                    ElementoSelezionato.eleTipo = "REQUISITO"
                    ControllerVisualizzazione()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same breadcrumb as the chapter version, written into lsvRequisitiRiepilogo. A change to the
    ''' order or icons has to be repeated in all four copies to keep the levels consistent.
    ''' </summary>
    Private Sub PopolaListViewRequisitiRiepilogo()
        Dim myListItem As System.Windows.Forms.ListViewItem
        lsvRequisitiRiepilogo.Clear()
        lsvRequisitiRiepilogo.Columns.Add("", lsvRequisitiRiepilogo.Width - 22, HorizontalAlignment.Left)
        If DescrizioniElementoSelezionato.deseleSezione <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleSezione)
            myListItem.ImageIndex = 0
            lsvRequisitiRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deseleCapitolo <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleCapitolo)
            myListItem.ImageIndex = 1
            lsvRequisitiRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deseleRequisito <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleRequisito)
            myListItem.ImageIndex = 2
            lsvRequisitiRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deselePararagrafo <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deselePararagrafo)
            myListItem.ImageIndex = 4
            lsvRequisitiRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deseleComma <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleComma)
            myListItem.ImageIndex = 3
            lsvRequisitiRiepilogo.Items.Add(myListItem)
        End If
    End Sub
#End Region

#Region "Paragrafi"
    ''' <summary>
    ''' Paragraph level, reached from REC requirements: summary, list, then tabs 3 and 8. Tab 8 is
    ''' also shown by the clause level.
    ''' </summary>
    Private Sub MostraListViewParagrafi()
        PopolaListViewParagrafiRiepilogo()
        PopolaListViewParagrafi()
        utcMain.Tabs(3).Visible = True
        utcMain.Tabs(8).Visible = True
    End Sub

    ''' <summary>
    ''' Lists paragraphs only when eleTipoRequisito is REC. For REV or any other code the loop adds
    ''' nothing and the list stays empty, although its columns are still rebuilt.
    ''' </summary>
    Private Sub PopolaListViewParagrafi()
        Dim myListItem As System.Windows.Forms.ListViewItem
        lsvParagrafi.Clear()
        lsvParagrafi.Columns.Add("", 100, HorizontalAlignment.Left)
        lsvParagrafi.Columns.Add("", lsvParagrafi.Width - 100 - 20, HorizontalAlignment.Left)
        For i As Integer = 0 To dvVisualizzazione.Count - 1
            If ElementoSelezionato.eleTipoRequisito = "REC" Then
                myListItem = New System.Windows.Forms.ListViewItem(" Paragrafo " & dvVisualizzazione(i)("parNumero").ToString, i)
                myListItem.SubItems.Add(dvVisualizzazione(i)("parTitolo").ToString)
                myListItem.ImageIndex = 4
                lsvParagrafi.Items.Add(myListItem)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Paragraph double-click records eleTipoParagrafo PAR and the parNumero of the chosen row
    ''' before calling ControllerVisualizzazione. It acts only under REC, the same condition that
    ''' filled the list.
    ''' </summary>
    Private Sub lsvParagrafi_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvParagrafi.DoubleClick
        Try
            If ElementoSelezionato.eleVisualizzazioneGestioneTerminata = 1 Then 'Solo se è attivo il ciclo visualizzaGestione termina, significa che ho scattato un evento atteso
                ' The row lookup by item index is valid because items were added one per view row.
                Dim posizione As Integer = lsvParagrafi.SelectedItems(0).Index
                If ElementoSelezionato.eleTipoRequisito = "REC" Then
                    ElementoSelezionato.eleTipoParagrafo = "PAR"
                    ElementoSelezionato.eleParagrafo = dvVisualizzazione(posizione)("parNumero").ToString
                    ElementoSelezionato.eleTipo = "PARAGRAFO"
                    ControllerVisualizzazione()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Third copy of the breadcrumb, targeting lsvParagrafiRiepilogo.
    ''' </summary>
    Private Sub PopolaListViewParagrafiRiepilogo()
        Dim myListItem As System.Windows.Forms.ListViewItem
        lsvParagrafiRiepilogo.Clear()
        lsvParagrafiRiepilogo.Columns.Add("", lsvParagrafiRiepilogo.Width - 22, HorizontalAlignment.Left)
        If DescrizioniElementoSelezionato.deseleSezione <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleSezione)
            myListItem.ImageIndex = 0
            lsvParagrafiRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deseleCapitolo <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleCapitolo)
            myListItem.ImageIndex = 1
            lsvParagrafiRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deseleRequisito <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleRequisito)
            myListItem.ImageIndex = 2
            lsvParagrafiRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deselePararagrafo <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deselePararagrafo)
            myListItem.ImageIndex = 4
            lsvParagrafiRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deseleComma <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleComma)
            myListItem.ImageIndex = 3
            lsvParagrafiRiepilogo.Items.Add(myListItem)
        End If
    End Sub
#End Region

#Region "Commi"
    ''' <summary>
    ''' Clause level, reached from REV requirements: summary, list, then tabs 2 and 8.
    ''' </summary>
    Private Sub MostraListViewCommi()
        PopolaListViewCommiRiepilogo()
        PopolaListViewCommi()
        utcMain.Tabs(2).Visible = True
        utcMain.Tabs(8).Visible = True
    End Sub

    ''' <summary>
    ''' Lists clauses only when eleTipoRequisito is REV, labelled Comma plus comNumero with
    ''' comTitolo beside it, all with icon 3.
    ''' </summary>
    Private Sub PopolaListViewCommi()
        Dim myListItem As System.Windows.Forms.ListViewItem
        lsvCommi.Clear()
        lsvCommi.Columns.Add("", 100, HorizontalAlignment.Left)
        lsvCommi.Columns.Add("", lsvCommi.Width - 100 - 20, HorizontalAlignment.Left)
        For i As Integer = 0 To dvVisualizzazione.Count - 1
            If ElementoSelezionato.eleTipoRequisito = "REV" Then
                myListItem = New System.Windows.Forms.ListViewItem(" Comma " & dvVisualizzazione(i)("comNumero").ToString, i)
                myListItem.SubItems.Add(dvVisualizzazione(i)("comTitolo").ToString)
                myListItem.ImageIndex = 3
                lsvCommi.Items.Add(myListItem)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clause double-click records eleTipoComma COM and the row's comCodice value as eleComma, then
    ''' hands over to ControllerVisualizzazione.
    ''' </summary>
    Private Sub lsvCommi_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvCommi.DoubleClick
        Try
            If ElementoSelezionato.eleVisualizzazioneGestioneTerminata = 1 Then 'Solo se è attivo il ciclo visualizzaGestione termina, significa che ho scattato un evento atteso
                Dim posizione As Integer = lsvCommi.SelectedItems(0).Index
                If ElementoSelezionato.eleTipoRequisito = "REV" Then
                    ElementoSelezionato.eleTipoComma = "COM"
                    ElementoSelezionato.eleComma = dvVisualizzazione(posizione)("comCodice").ToString
                    ElementoSelezionato.eleTipo = "COMMA"
                    ControllerVisualizzazione()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fourth copy of the breadcrumb, targeting lsvCommiRiepilogo.
    ''' </summary>
    Private Sub PopolaListViewCommiRiepilogo()
        Dim myListItem As System.Windows.Forms.ListViewItem
        lsvCommiRiepilogo.Clear()
        lsvCommiRiepilogo.Columns.Add("", lsvCommiRiepilogo.Width - 22, HorizontalAlignment.Left)
        If DescrizioniElementoSelezionato.deseleSezione <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleSezione)
            myListItem.ImageIndex = 0
            lsvCommiRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deseleCapitolo <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleCapitolo)
            myListItem.ImageIndex = 1
            lsvCommiRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deseleRequisito <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleRequisito)
            myListItem.ImageIndex = 2
            lsvCommiRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deselePararagrafo <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deselePararagrafo)
            myListItem.ImageIndex = 4
            lsvCommiRiepilogo.Items.Add(myListItem)
        End If
        If DescrizioniElementoSelezionato.deseleComma <> "" Then
            myListItem = New System.Windows.Forms.ListViewItem(DescrizioniElementoSelezionato.deseleComma)
            myListItem.ImageIndex = 3
            lsvCommiRiepilogo.Items.Add(myListItem)
        End If
    End Sub
#End Region

#Region "Norme"
    ''' <summary>
    ''' Dispatches toolbar clicks by the button's Tag; a Tag matching neither string does nothing.
    ''' </summary>
    Private Sub tbarNorme_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarNorme.ButtonClick
        Select Case e.Button.Tag
            Case "btnCollegamentoNormeNorme"
                NormeCollegamentoNorme()
            Case "btnAggiungiaQuadroNormativoNorme"
                NormeAggiungiaQuadroNormativo()
        End Select
    End Sub

    ''' <summary>
    ''' Same launch pattern as EsecuzioneProgrammaEsterno, driven by the abilitaNorme settings. Here
    ''' a missing file, a disabled flag and a launch error each get their own message.
    ''' </summary>
    Private Sub NormeCollegamentoNorme()
        Try
            If AppPreferenze.abilitaNorme = 1 Then
                If File.Exists(AppPreferenze.abilitaNormeApp) Then
                    Dim processo As New ProcessStartInfo
                    processo.FileName = AppPreferenze.abilitaNormeApp
                    processo.Arguments = AppPreferenze.abilitaNormePar
                    processo.UseShellExecute = True
                    ' As for the other external program, the working directory is derived by
                    ' ScorporaFilePercorso with mode 2.
                    processo.WorkingDirectory = ScorporaFilePercorso(AppPreferenze.abilitaNormeApp, 2)
                    Process.Start(processo)
                Else
                    MessageBox.Show("Il Collegamento alle Norme non è configurato correttamente nelle preferenze del software", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                End If
            Else
                MessageBox.Show("Il Collegamento alle Norme non è stato abilitato nelle preferenze del software", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MessageBox.Show("Il Collegamento alle Norme non è configurato correttamente nelle preferenze del software, si è verificato un errore nell'esecuzione", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>
    ''' Fills eleArchivioNorme from the standard selected in lsvNorme and opens
    ''' FrmEditQuadroNormativo modally. The fields are cleared first, so if nothing is selected or
    ''' any step fails the record is left empty rather than holding the previous standard.
    ''' </summary>
    Private Sub NormeAggiungiaQuadroNormativo()
        ResetEleArchivioNorme()
        Try
            Dim dvNorm As DataView
            If Not lsvNorme.SelectedIndices Is Nothing Then
                ' Without a selection nothing happens; CaricaDatiQuadroNormativo is called only
                ' once a row is selected.
                If Not lsvNorme.SelectedIndices.Count <= 0 Then
                    CaricaDatiQuadroNormativo()
                    Dim stringaCondizione As String
                    Dim norUnicei As String = ""
                    Dim norEn As String = ""
                    Dim norIso As String = ""
                    Dim norNumero As String = ""
                    Dim norRevisione As String = ""
                    Dim norTipoNorma As String = ""
                    Dim norTitolo As String = ""
                    Dim norDescrizione As String = ""
                    Dim norAnno As String = ""
                    Dim norCorrispondenza As String = ""
                    ' The first selected item's index is the row in dvNorme, which holds because
                    ' PopolaListViewNorme adds one item per dvNorme row in order.
                    Dim posScheda As Integer = lsvNorme.SelectedItems(0).Index
                    norUnicei = dvNorme(posScheda)("norUnicei").ToString
                    norEn = dvNorme(posScheda)("norEn").ToString
                    norIso = dvNorme(posScheda)("norIso").ToString
                    norNumero = dvNorme(posScheda)("norNumero").ToString
                    norRevisione = dvNorme(posScheda)("norRevisione").ToString
                    ' Builds a RowFilter over the five key fields. Single quotes are doubled, so a
                    ' value such as L'x becomes 'L''x' inside the filter and does not end the
                    ' literal early.
                    stringaCondizione = "norUnicei = '" & norUnicei.Replace("'", "''") & "' and norEn = '" & norEn.Replace("'", "''") & "' and norIso = '" & norIso.Replace("'", "''") & "' and norNumero = '" & norNumero.Replace("'", "''") & "' and norRevisione = '" & norRevisione.Replace("'", "''") & "'"
                    ' A fresh view over the Norme table of dsModulo supplies the full row, title
                    ' and type included, for the selected key. If no row matches, dvNorm(0)
                    ' throws, the empty Catch swallows it and no dialog opens.
                    dvNorm = New DataView(dsModulo.Tables("Norme"), stringaCondizione, "norUnicei, norEn, norIso, norNumero, norRevisione", DataViewRowState.CurrentRows)
                    norTitolo = dvNorm(0)("norTitolo").ToString()
                    norDescrizione = dvNorm(0)("norDescrizione").ToString()
                    norCorrispondenza = dvNorm(0)("norCorrispondenza").ToString()
                    norTipoNorma = dvNorm(0)("norTipoNorma").ToString()
                    norAnno = dvNorm(0)("norAnno").ToString()
                    ' The reference text is built by CreaTitoloNormaRevisione from the five key
                    ' fields; the title and type come from the filtered row.
                    eleArchivioNorme.anRiferimento = CreaTitoloNormaRevisione(norUnicei, norEn, norIso, norNumero, norRevisione)
                    eleArchivioNorme.anTitolo = norTitolo
                    eleArchivioNorme.anTipo = norTipoNorma
                    ' norId is set on AppStato before the dialog is created, so
                    ' FrmEditQuadroNormativo finds it already set together with eleArchivioNorme.
                    AppStato.norId = -2
                    Dim frmQuadro As New FrmEditQuadroNormativo()
                    ' ShowDialog blocks until the dialog closes, so the method returns only
                    ' afterwards.
                    frmQuadro.ShowDialog()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Blanks the three fields that NormeAggiungiaQuadroNormativo fills for the dialog.
    ''' </summary>
    Private Sub ResetEleArchivioNorme()
        eleArchivioNorme.anRiferimento = ""
        eleArchivioNorme.anTitolo = ""
        eleArchivioNorme.anTipo = ""
    End Sub

    ''' <summary>
    ''' Fills the standards summary and list; unlike the other levels it makes no tab visible.
    ''' </summary>
    Private Sub MostraNorme()
        PopolaListViewNormeRiepilogo()
        PopolaListViewNorme()

    End Sub

    ''' <summary>
    ''' Rebuilds lsvNorme from dvNorme, one item per row in order. The first column holds
    ''' CreaTitoloNorma of norUnicei, norEn, norIso and norNumero, the second holds
    ''' CreaRevisioneNorma of norRevisione, and every item gets icon 5.
    ''' </summary>
    Private Sub PopolaListViewNorme()
        Dim myListItem As System.Windows.Forms.ListViewItem
        lsvNorme.Clear()
        ' Unlike the other lists, the first column carries the header Norme. The second column
        ' fills the rest less 20 pixels, e.g. 500 - 150 - 20 = 330.
        lsvNorme.Columns.Add("Norme", 150, HorizontalAlignment.Left)
        lsvNorme.Columns.Add("", lsvNorme.Width - 150 - 20, HorizontalAlignment.Left)
        For i As Integer = 0 To dvNorme.Count - 1
            myListItem = New System.Windows.Forms.ListViewItem("" & CreaTitoloNorma(dvNorme(i)("norUnicei").ToString, dvNorme(i)("norEn").ToString, dvNorme(i)("norIso").ToString, dvNorme(i)("norNumero").ToString), i)
            myListItem.SubItems.Add(CreaRevisioneNorma(dvNorme(i)("norRevisione").ToString))
            myListItem.ImageIndex = 5
            lsvNorme.Items.Add(myListItem)
        Next
    End Sub
#End Region

End Class
