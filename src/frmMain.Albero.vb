' Builds the main form's object tree from the loaded DataSet and switches the window between its
' "no file open" and "file open" states. FillObjTree walks the section table in view order.
' Compilative sections ("C") nest chapters, requirements and paragraphs; any other type nests
' evaluative chapters, requirements and commi. Alongside each tree node it records a description,
' an index entry and, for paragraphs, a sequence entry. ResetStatoInterfacciaNessunFileAperto
' replaces those shared collections with empty ones, so it must run before a rebuild.
' StatoInterfacciaFileAperto flips the same toolbar tools back to their opposite values.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

#End Region
#Region "utility per Funzioni varie"

    ''' <summary>
    ''' Rebuilds the whole tree. When execSelezione is True, the tag of the node selected before the
    ''' rebuild is kept, and the node with the same tag is selected again afterwards. Child rows are
    ''' found by scanning the entire child table for each parent and comparing the parent's number
    ''' column as a string. The work therefore grows with the product of the table sizes.
    ''' </summary>
    Private Sub FillObjTree(ByVal execSelezione As Boolean)
        Dim rw As DataRow
        Dim rw3 As DataRow
        Dim rw30 As DataRow
        Dim rw4 As DataRow
        Dim rw40 As DataRow
        Dim newNode As System.Windows.Forms.TreeNode
        Dim newNode3 As System.Windows.Forms.TreeNode
        Dim newNode30 As System.Windows.Forms.TreeNode
        Dim newNode4 As System.Windows.Forms.TreeNode
        Dim newNode40 As System.Windows.Forms.TreeNode
        Dim i0 As Integer
        Dim i3 As Integer
        Dim i30 As Integer
        Dim i4 As Integer
        ' Running ordinal over every node in depth-first order. It starts at -1 so the first
        ' section gets 0. For example, a section, its first chapter, that chapter's first
        ' requirement and its first paragraph get 0, 1, 2 and 3.
        Dim secundx As Integer
        ' Stays empty when nothing is selected or execSelezione is False. Every tag built below
        ' starts with a type prefix and a comma, so an empty value never matches and no node is
        ' reselected.
        Dim sessel As String = ""

        secundx = -1
        If execSelezione Then
            If ObjTree.SelectedNode IsNot Nothing Then
                ' Relies on the selected node having a Tag. Every node built in this method gets
                ' one.
                sessel = ObjTree.SelectedNode.Tag.ToString
            End If
        End If
        ' Redraw is suspended until EndUpdate at the end, so the clear and the many Add calls
        ' repaint only once.
        ObjTree.BeginUpdate()
        ObjTree.Nodes.Clear()
        ' These hold the keys of the current ancestor at each level, without their own ancestors,
        ' e.g. "SEC,1" or "CAC,2". Descendants append them to build their full tags.
        Dim nodtag As String = ""
        Dim capcomptag As String = ""
        Dim reqcomptag As String = ""
        Dim parcomptag As String = ""
        Dim capvaltag As String = ""
        Dim reqvaltag As String = ""
        Dim comtag As String = ""

        ' Uses DefaultView, so the view's sort and filter decide which sections appear and in what
        ' order. The same holds for every child table below.
        For i0 = 0 To dsModulo.Tables("Sezioni").DefaultView.Count - 1
            rw = dsModulo.Tables("Sezioni").DefaultView(i0).Row
            ' A deleted row's current values cannot be read in ADO.NET, so deleted rows are
            ' skipped before any field is touched.
            If rw.RowState <> DataRowState.Deleted Then
                newNode = New System.Windows.Forms.TreeNode
                newNode.ImageIndex = 0
                newNode.SelectedImageIndex = 0
                newNode.Text = "Sezione " & rw("sezNumero").ToString() _
                                & " " & rw("sezTitolo").ToString()
                ' CChar takes the first character of sezTipo. Only "C" selects the compilative
                ' tags and children; every other value is treated as evaluative.
                If CChar(rw("sezTipo")) = "C"c Then
                    newNode.Tag = "SEC," & rw("sezNumero").ToString()
                    nodtag = "SEC," & rw("sezNumero").ToString()
                Else
                    newNode.Tag = "SEV," & rw("sezNumero").ToString()
                    nodtag = "SEV," & rw("sezNumero").ToString()
                End If
                ' Hashtable.Add throws if the tag is already a key. Tags must therefore be unique,
                ' and the table must start empty, as ResetStatoInterfacciaNessunFileAperto leaves
                ' it. Two sections of the same type with the same number would stop the rebuild
                ' here.
                DescrizioniElementi.Add(newNode.Tag, newNode.Text)
                secundx = secundx + 1
                If CChar(rw("sezTipo")) = "C"c Then
                    ' Sections pass an empty parent key and take their printable flag from
                    ' sezStampabile. The two empty strings and the empty final argument are only
                    ' filled in for commi.
                    AggiungiIndiceElementi("SEC", newNode.Tag.ToString(), _
                                           newNode.Text, secundx, "", _
                                           CBool(rw("sezStampabile")), "", "", _
                                           "Sezione", rw("sezNumero").ToString(), _
                                           rw("sezTitolo").ToString(), "")
                Else
                    AggiungiIndiceElementi("SEV", newNode.Tag.ToString(), _
                                           newNode.Text, secundx, "", _
                                           CBool(rw("sezStampabile")), "", "", _
                                           "Sezione", rw("sezNumero").ToString(), _
                                           rw("sezTitolo").ToString(), "")
                End If
                ObjTree.Nodes.Add(newNode)
                ' Reselects the node whose tag equals the one saved at the start. EnsureVisible
                ' scrolls to the node and expands its collapsed ancestors.
                If newNode.Tag.ToString() = sessel Then
                    ObjTree.SelectedNode = newNode
                    ObjTree.Nodes(newNode.Index).EnsureVisible()
                End If

                ' The progress bar advances once per section, chapter and requirement, but not per
                ' paragraph or comma.
                IncrementoProgressBar()

                If CChar(rw("sezTipo")) = "C"c Then
                    For i3 = 0 To dsModulo.Tables("CapitoliCompilativi").DefaultView.Count - 1
                        rw3 = dsModulo.Tables("CapitoliCompilativi").DefaultView(i3).Row
                        If rw3.RowState <> DataRowState.Deleted Then
                            ' DirectCast to String needs both values to be actual strings; a
                            ' DBNull number would throw InvalidCastException. Chapters are
                            ' attached by section number only.
                            If DirectCast(rw3.Item("sezNumero"), String) = DirectCast(rw("sezNumero"), String) Then
                                newNode3 = New System.Windows.Forms.TreeNode
                                newNode3.ImageIndex = 1
                                newNode3.SelectedImageIndex = 1
                                newNode3.Text = "Capitolo " & rw3("ccNumero").ToString() _
                                                & " " & rw3("ccTitolo").ToString()
                                ' Own key followed by the section key. Chapter "2" under
                                ' compilative section "1" gets "CAC,2,SEC,1".
                                newNode3.Tag = "CAC," & rw3("ccNumero").ToString() _
                                                & "," & nodtag
                                capcomptag = "CAC," & rw3("ccNumero").ToString()
                                DescrizioniElementi.Add(newNode3.Tag, newNode3.Text)
                                secundx = secundx + 1
                                AggiungiIndiceElementi("CAC", newNode3.Tag.ToString(), _
                                                       newNode3.Text, secundx, nodtag, _
                                                       CBool(rw3("ccStampabile")), "", "", _
                                                       "Capitolo", rw3("ccNumero").ToString(), _
                                                       rw3("ccTitolo").ToString(), "")
                                ' newNode was just added to the root collection, so
                                ' Nodes(newNode.Index) is the section node itself. The same
                                ' indexing pattern reaches each deeper level.
                                ObjTree.Nodes(newNode.Index).Nodes.Add(newNode3)
                                If newNode3.Tag.ToString() = sessel Then
                                    ObjTree.SelectedNode = newNode3
                                    ObjTree.Nodes(newNode.Index).Nodes(newNode3.Index).EnsureVisible()
                                End If

                                IncrementoProgressBar()

                                ' Requirements are matched on ccNumero alone. A chapter number
                                ' that appears in two sections would collect the same requirements
                                ' under both.
                                For i30 = 0 To dsModulo.Tables("RequisitiCompilativi").DefaultView.Count - 1
                                    rw30 = dsModulo.Tables("RequisitiCompilativi").DefaultView(i30).Row
                                    If rw30.RowState <> DataRowState.Deleted Then
                                        If DirectCast(rw30.Item("ccNumero"), String) = DirectCast(rw3("ccNumero"), String) Then
                                            newNode30 = New System.Windows.Forms.TreeNode
                                            newNode30.ImageIndex = 2
                                            newNode30.SelectedImageIndex = 2
                                            newNode30.Text = "Requisito " & rw30("rcNumero").ToString() _
                                                            & " " & rw30("rcTitolo").ToString()
                                            ' Requirement "5" in chapter "2" of section "1" gets
                                            ' "REC,5,SEC,1,CAC,2".
                                            newNode30.Tag = "REC," & rw30("rcNumero").ToString() _
                                                            & "," & nodtag _
                                                            & "," & capcomptag
                                            reqcomptag = "REC," & rw30("rcNumero").ToString()
                                            DescrizioniElementi.Add(newNode30.Tag, newNode30.Text)
                                            secundx = secundx + 1
                                            ' The parent key lists chapter before section, e.g.
                                            ' "CAC,2,SEC,1", which is a different order from the
                                            ' tag's ancestor part. Requirements, paragraphs and
                                            ' commi are always passed as printable.
                                            AggiungiIndiceElementi("REC", newNode30.Tag.ToString(), _
                                                                   newNode30.Text, secundx, _
                                                                   capcomptag & "," & nodtag, _
                                                                   True, "", "", _
                                                                   "Requisito", rw30("rcNumero").ToString(), _
                                                                   rw30("rcTitolo").ToString(), "")
                                            ObjTree.Nodes(newNode.Index).Nodes(newNode3.Index).Nodes.Add(newNode30)
                                            If newNode30.Tag.ToString() = sessel Then
                                                ObjTree.SelectedNode = newNode30
                                                ObjTree.Nodes(newNode.Index).Nodes(newNode3.Index).Nodes(newNode30.Index).EnsureVisible()
                                            End If

                                            IncrementoProgressBar()

                                            ' Paragraphs are matched on rcNumero alone, under the
                                            ' same rule as requirements.
                                            For i4 = 0 To dsModulo.Tables("Paragrafi").DefaultView.Count - 1
                                                rw4 = dsModulo.Tables("Paragrafi").DefaultView(i4).Row
                                                If rw4.RowState <> DataRowState.Deleted Then
                                                    If DirectCast(rw4.Item("rcNumero"), String) = DirectCast(rw30("rcNumero"), String) Then
                                                        newNode4 = New System.Windows.Forms.TreeNode
                                                        newNode4.ImageIndex = 4
                                                        newNode4.SelectedImageIndex = 4
                                                        newNode4.Text = "Paragrafo " & rw4("parNumero").ToString() _
                                                                        & " " & rw4("parTitolo").ToString()
                                                        ' Paragraph "7" under requirement "5", chapter "2",
                                                        ' section "1" gets "PAR,7,SEC,1,CAC,2,REC,5". Its
                                                        ' parent key at the next call is
                                                        ' "REC,5,SEC,1,CAC,2".
                                                        newNode4.Tag = "PAR," & rw4("parNumero").ToString() _
                                                                        & "," & nodtag _
                                                                        & "," & capcomptag _
                                                                        & "," & reqcomptag
                                                        DescrizioniElementi.Add(newNode4.Tag, newNode4.Text)
                                                        secundx = secundx + 1
                                                        AggiungiIndiceElementi("PAR", newNode4.Tag.ToString(), _
                                                                               newNode4.Text, secundx, _
                                                                               reqcomptag & "," & nodtag & "," & capcomptag, _
                                                                               True, "", "", _
                                                                               "Paragrafo", rw4("parNumero").ToString(), _
                                                                               rw4("parTitolo").ToString(), "")

                                                        ' Only compilative paragraphs get a sequence entry.
                                                        ' Its section, chapter and requirement numbers come
                                                        ' from the paragraph row's own columns, not from the
                                                        ' loop's ancestor rows.
                                                        AggiungiSequenzaElementiCompilativi(newNode4.Tag.ToString(), _
                                                                                            rw4("sezNumero").ToString(), _
                                                                                            rw4("ccNumero").ToString(), _
                                                                                            rw4("rcNumero").ToString(), _
                                                                                            rw4("parNumero").ToString(), _
                                                                                            newNode4.Text)

                                                        ' Attaches the paragraph under the current
                                                        ' requirement by walking down through each
                                                        ' ancestor's index.
                                                        ObjTree.Nodes(newNode.Index).Nodes(newNode3.Index).Nodes(newNode30.Index).Nodes.Add(newNode4)
                                                        If newNode4.Tag.ToString() = sessel Then
                                                            ObjTree.SelectedNode = newNode4
                                                            ObjTree.Nodes(newNode.Index).Nodes(newNode3.Index).Nodes(newNode30.Index).Nodes(newNode4.Index).EnsureVisible()
                                                        End If
                                                    End If
                                                End If
                                            Next
                                        End If
                                    End If
                                Next
                            End If
                        End If
                    Next

                Else
                    ' valuta
                    IncrementoProgressBar()

                    ' This branch reuses rw30 for chapter rows and rw4 for requirement rows. The
                    ' mapping differs from the compilative branch, so check which variable holds
                    ' which level before editing. For evaluative sections the progress bar has
                    ' already advanced a second time just above.
                    For i3 = 0 To dsModulo.Tables("CapitoliValutativi").DefaultView.Count - 1
                        rw30 = dsModulo.Tables("CapitoliValutativi").DefaultView(i3).Row
                        If rw30.RowState <> DataRowState.Deleted Then
                            If DirectCast(rw30.Item("sezNumero"), String) = DirectCast(rw("sezNumero"), String) Then
                                newNode3 = New System.Windows.Forms.TreeNode
                                newNode3.ImageIndex = 1
                                newNode3.SelectedImageIndex = 1
                                newNode3.Text = "Capitolo " & rw30("cvNumero").ToString() _
                                                & " " & rw30("cvTitolo").ToString()
                                ' Evaluative chapter "3" under section "2" gets "CAV,3,SEV,2". Its
                                ' printable flag comes from cvStampabile.
                                newNode3.Tag = "CAV," & rw30("cvNumero").ToString() _
                                                & "," & nodtag
                                capvaltag = "CAV," & rw30("cvNumero").ToString()
                                DescrizioniElementi.Add(newNode3.Tag, newNode3.Text)
                                secundx = secundx + 1
                                AggiungiIndiceElementi("CAV", newNode3.Tag.ToString(), _
                                                       newNode3.Text, secundx, nodtag, _
                                                       CBool(rw30("cvStampabile")), "", "", _
                                                       "Capitolo", rw30("cvNumero").ToString(), _
                                                       rw30("cvTitolo").ToString(), "")
                                ObjTree.Nodes(newNode.Index).Nodes.Add(newNode3)
                                If newNode3.Tag.ToString() = sessel Then
                                    ObjTree.SelectedNode = newNode3
                                    ObjTree.Nodes(newNode.Index).Nodes(newNode3.Index).EnsureVisible()
                                End If

                                IncrementoProgressBar()

                                ' Evaluative requirements are matched on cvNumero alone.
                                For i30 = 0 To dsModulo.Tables("RequisitiValutativi").DefaultView.Count - 1
                                    rw4 = dsModulo.Tables("RequisitiValutativi").DefaultView(i30).Row
                                    If rw4.RowState <> DataRowState.Deleted Then
                                        If DirectCast(rw4.Item("cvNumero"), String) = DirectCast(rw30("cvNumero"), String) Then
                                            newNode30 = New System.Windows.Forms.TreeNode
                                            newNode30.ImageIndex = 2
                                            newNode30.SelectedImageIndex = 2
                                            newNode30.Text = "Requisito " & rw4("rvNumero").ToString() _
                                                            & " " & rw4("rvTitolo").ToString()
                                            ' Requirement "4" gets "REV,4,SEV,2,CAV,3", and its
                                            ' parent key is "CAV,3,SEV,2".
                                            newNode30.Tag = "REV," & rw4("rvNumero").ToString() _
                                                            & "," & nodtag _
                                                            & "," & capvaltag
                                            reqvaltag = "REV," & rw4("rvNumero").ToString()
                                            DescrizioniElementi.Add(newNode30.Tag, newNode30.Text)
                                            secundx = secundx + 1
                                            AggiungiIndiceElementi("REV", newNode30.Tag.ToString(), _
                                                                   newNode30.Text, secundx, _
                                                                   capvaltag & "," & nodtag, _
                                                                   True, "", "", _
                                                                   "Requisito", rw4("rvNumero").ToString(), _
                                                                   rw4("rvTitolo").ToString(), "")
                                            ObjTree.Nodes(newNode.Index).Nodes(newNode3.Index).Nodes.Add(newNode30)
                                            If newNode30.Tag.ToString() = sessel Then
                                                ObjTree.SelectedNode = newNode30
                                                ObjTree.Nodes(newNode.Index).Nodes(newNode3.Index).Nodes(newNode30.Index).EnsureVisible()
                                            End If

                                            IncrementoProgressBar()

                                            ' Commi are matched on rvNumero alone.
                                            For i4 = 0 To dsModulo.Tables("Commi").DefaultView.Count - 1
                                                rw40 = dsModulo.Tables("Commi").DefaultView(i4).Row
                                                If rw40.RowState <> DataRowState.Deleted Then
                                                    If DirectCast(rw40.Item("rvNumero"), String) = DirectCast(rw4("rvNumero"), String) Then
                                                        newNode40 = New System.Windows.Forms.TreeNode
                                                        newNode40.ImageIndex = 3
                                                        newNode40.SelectedImageIndex = 3
                                                        newNode40.Text = "Comma " & rw40("comNumero").ToString() _
                                                                        & " " & rw40("comTitolo").ToString()
                                                        ' The tag uses comCodice while the node text shows
                                                        ' comNumero. A comma with code "A1" under the
                                                        ' requirement above gets "COM,A1,SEV,2,CAV,3,REV,4".
                                                        ' Uniqueness of the key therefore depends on the
                                                        ' code, not the number.
                                                        newNode40.Tag = "COM," & rw40("comCodice").ToString() _
                                                                        & "," & nodtag _
                                                                        & "," & capvaltag _
                                                                        & "," & reqvaltag
                                                        DescrizioniElementi.Add(newNode40.Tag, newNode40.Text)
                                                        secundx = secundx + 1
                                                        ' Commi are the only entries that pass their type,
                                                        ' code and body text to the index. The parent key is
                                                        ' requirement, section, chapter, e.g.
                                                        ' "REV,4,SEV,2,CAV,3".
                                                        AggiungiIndiceElementi("COM", newNode40.Tag.ToString(), _
                                                                               newNode40.Text, secundx, _
                                                                               reqvaltag & "," & nodtag & "," & capvaltag, _
                                                                               True, rw40.Item("comTipo").ToString(), _
                                                                               rw40.Item("comCodice").ToString(), _
                                                                               "Comma", rw40.Item("comNumero").ToString(), _
                                                                               rw40.Item("comTitolo").ToString(), _
                                                                               rw40.Item("comTesto").ToString())
                                                        ObjTree.Nodes(newNode.Index).Nodes(newNode3.Index).Nodes(newNode30.Index).Nodes.Add(newNode40)
                                                        If newNode40.Tag.ToString() = sessel Then
                                                            ObjTree.SelectedNode = newNode40
                                                            ObjTree.Nodes(newNode.Index).Nodes(newNode3.Index).Nodes(newNode30.Index).Nodes(newNode40.Index).EnsureVisible()
                                                        End If
                                                    End If
                                                End If
                                            Next
                                        End If
                                    End If
                                Next
                            End If
                        End If
                    Next
                End If
            End If
        Next

        ' EnsureVisible only opened the ancestors. This also expands the reselected node to show
        ' its own children.
        If Not ObjTree.SelectedNode Is Nothing Then
            ObjTree.SelectedNode.Expand()
        End If

        ' Repaints once. The focus call makes the restored selection show as active.
        ObjTree.EndUpdate()
        ObjTree.Focus()
    End Sub

    ''' <summary>
    ''' Runs the list's selection handler directly with a blank EventArgs to load its dependent
    ''' content. Any exception is swallowed, so a failure here leaves no trace and the form
    ''' continues.
    ''' </summary>
    Private Sub PreloadOggetti()
        Try
            Dim ea1 As New System.EventArgs
            Call lsvNorme_SelectedIndexChanged(Me.lsvNorme, ea1)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Acts on the controls of refMainForm, not Me. It only makes the dock manager, tree and tab
    ''' control visible and never hides them again.
    ''' </summary>
    Private Sub VisualizzazioneOneTimeOggettiMain()
        refMainForm.UltraDockManagerMain.Visible = True
        refMainForm.ObjTree.Visible = True
        refMainForm.utcMain.Visible = True
    End Sub

    ''' <summary>
    ''' Puts the form into its "no file open" state and empties every collection FillObjTree fills.
    ''' It must run before each rebuild so the Hashtable.Add calls there do not meet existing keys.
    ''' </summary>
    Private Sub ResetStatoInterfacciaNessunFileAperto()

        Dim ntb As Integer

        ' Title without a file name. StatoInterfacciaFileAperto prefixes the file name to the same
        ' text.
        Me.Text = "DSBranotix&Fast 5" & AppPersonalizzazioni.perTia

        ObjTree.Nodes.Clear()
        ' The tabs are hidden rather than removed, so later code can show them again by index.
        For ntb = 0 To utcMain.Tabs.Count - 1
            utcMain.Tabs(ntb).Visible = False
        Next
        ' Both paths are cleared. StatoInterfacciaFileAperto reads filesalvataggio for the status
        ' bar and title, so it must be set again before that call.
        AppStato.filemodulovalutativo = ""
        AppStato.filesalvataggio = ""

        ResetElementoSelezionato()
        ResetDescrizioniElementoSelezionato()
        ' Fresh, empty instances replace the description, index and sequence collections and both
        ' views. Anything still holding the old instances keeps the old data.
        DescrizioniElementi = New Hashtable
        dvVisualizzazione = New DataView
        dvNorme = New DataView
        IndiceElementiHT = New Hashtable
        IndiceElementi = New ArrayList
        IndiceElementiHT = New Hashtable
        SequenzaElementiCompilativiHT = New Hashtable
        SequenzaElementiCompilativi = New ArrayList

        ' Turns off the tools that need an open document. Distribution, conversion and import of
        ' an earlier version (below) stay enabled only while no file is open.
        ' StatoInterfacciaFileAperto sets each of these same tools to the opposite value.
        UltraToolbarsManagerMain.Tools("mnuIndicediValutazione").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuCopertina").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuIntestazione").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuTabellaRevisioni").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuQuadroNormativo").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuDocumentiAllegati").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuGestioneZone").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuModelli").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuMisRischi").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuOperazioni").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuPittogrammi").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuFasiVita").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("btnIndietro").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("btnAvanti").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("btnIndiceValutazione").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("btnCopertina").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("btnIntestazione").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("btnTabellaRevisioni").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("btnQuadroNormativo").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuChiudi").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuStampa").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuProprietaDocumento").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuImportaDati").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuDistribuzioneDocumento").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuConvertiDocumento").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuImportaVersionePrecedente").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuCollegamentiFiles").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuToDoList").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuNoteDocumento").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("btnCollegamentiFiles").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("btnStampa").SharedProps.Enabled = False

        ' Status bar cleared. The open state shows the saved file path here.
        UltraStatusBarMain.Text = ""

    End Sub

    ''' <summary>
    ''' Puts the form into its "file open" state. AppStato.filesalvataggio must already hold the
    ''' document's path, because the status bar and title are built from it.
    ''' </summary>
    Private Sub StatoInterfacciaFileAperto()

        ' Shows the main dock, tree and tab control first, so they are visible before the tools
        ' are enabled.
        VisualizzazioneOneTimeOggettiMain()

        UltraToolbarsManagerMain.Tools("mnuIndicediValutazione").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuCopertina").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuIntestazione").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuTabellaRevisioni").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuQuadroNormativo").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuDocumentiAllegati").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuGestioneZone").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuModelli").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuOperazioni").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuFasiVita").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuPittogrammi").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuMisRischi").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("btnIndietro").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("btnAvanti").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("btnIndiceValutazione").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("btnCopertina").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("btnIntestazione").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("btnTabellaRevisioni").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("btnQuadroNormativo").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuChiudi").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuStampa").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuProprietaDocumento").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuImportaDati").SharedProps.Enabled = True
        ' These three are the only tools disabled once a file is open, matching their enabled
        ' state in ResetStatoInterfacciaNessunFileAperto.
        UltraToolbarsManagerMain.Tools("mnuDistribuzioneDocumento").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuConvertiDocumento").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuImportaVersionePrecedente").SharedProps.Enabled = False
        UltraToolbarsManagerMain.Tools("mnuCollegamentiFiles").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuToDoList").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("mnuNoteDocumento").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("btnCollegamentiFiles").SharedProps.Enabled = True
        UltraToolbarsManagerMain.Tools("btnStampa").SharedProps.Enabled = True

        ' The full path goes to the status bar. The title uses GetNomeFile's result on the same
        ' path, followed by the fixed title text and the customization suffix.
        UltraStatusBarMain.Text = AppStato.filesalvataggio
        Me.Text = ClassMain.GetNomeFile(AppStato.filesalvataggio) & " - DSBranotix&Fast 5" & AppPersonalizzazioni.perTia
        ' Moves focus to the tree so keyboard navigation starts there.
        ObjTree.Focus()

    End Sub

#End Region


End Class
