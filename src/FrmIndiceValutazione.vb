' Shows an evaluation index as two parallel trees, one for risk analysis and one for the technical
' file, both built at load time from ClassMain.IndiceElementi. Each "REV" item becomes a root node
' in both trees, and each later "COM" item becomes a child of the most recent REV root in each
' tree. Each node's text and left images come from that tree's state and result values. The Expand
' and Collapse buttons act only on the tree of the selected tab. Going to an item stores the
' selected node's key in ClassMain.AppStato.elementoSelezionatoIndicediValutazione and closes the
' form.
Option Explicit On

Public Class FrmIndiceValutazione

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Form Methods "

    ''' <summary>
    ''' Caricamento iniziale del form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmIndiceValutazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Gestione Grandezza Form e Posizione
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 600)
        ' The size is set before the position because PosizioneFormOriz and PosizioneFormVert are
        ' given the Width and Height just computed.
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        ' The trees are filled only here, once per load, so the index shown is a snapshot of
        ' ClassMain.IndiceElementi at the time the form opens.
        PopolaTreeview()

    End Sub

    '''<summary>
    '''Popolea i treeview del form, a partire dagli Elementi
    '''</summary>
    '''<remarks>
    '''</remarks>
    Private Sub PopolaTreeview()

        Dim i As Integer
        Dim nodoElemento As Infragistics.Win.UltraWinTree.UltraTreeNode
        ' This root node is reused by every "COM" item that follows, so it must keep the last REV
        ' node between loop passes.
        Dim nodoAnalisideiRischi As Infragistics.Win.UltraWinTree.UltraTreeNode
        ' This root node has the same role as nodoAnalisideiRischi, but for the technical-file
        ' tree.
        Dim nodoFascicoloTecnico As Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim strIndiceElemento As ClassMain.StrIndiceElementi

        ' Any exception ends the whole loop and is shown to the user, leaving both trees filled
        ' only up to the failing item.
        Try
            ' legge tutti gli elementi 
            For i = 0 To ClassMain.IndiceElementi.Count - 1
                ' The items are read in collection order, and that order decides the parent of
                ' each COM node. An item that cannot be cast to StrIndiceElementi throws and ends
                ' the loop through the Catch.
                strIndiceElemento = CType(ClassMain.IndiceElementi(i), ClassMain.StrIndiceElementi)

                ' Only "REV" and "COM" items are shown. Items of any other type are skipped
                ' without a node.
                If strIndiceElemento.tipoElemento = "REV" Then

                    'POPOLAMENTO RAMO ANALISI DEI RISCHI
                    'Crea il nodo  aggiungendolo alla collection
                    nodoAnalisideiRischi = New Infragistics.Win.UltraWinTree.UltraTreeNode
                    ' The key is the item's codificaElemento, so COM children can later find this
                    ' root with Nodes(key). The same key ends up in AppStato when the user goes to
                    ' the node.
                    nodoAnalisideiRischi.Key = strIndiceElemento.codificaElemento
                    nodoAnalisideiRischi.Text = strIndiceElemento.descrizioneElemento
                    nodoAnalisideiRischi.Expanded = True
                    ' Both Select Case blocks append to the text, so a node can show two suffixes
                    ' and two images. For example, state 1 with result NonConforme gives "Desc
                    ' (Valutato) (Non Conforme)" with images 1 and 5. A value outside the listed
                    ' cases adds no suffix and no image.
                    Select Case strIndiceElemento.reqArStato
                        Case 0 'DA VALUTARE
                            nodoAnalisideiRischi.Text = nodoAnalisideiRischi.Text & " (Da Valutare)"
                            nodoAnalisideiRischi.LeftImages.Add(Me.ImageListStatoRisultato.Images(0))
                        Case 1 'VALUTATO
                            nodoAnalisideiRischi.Text = nodoAnalisideiRischi.Text & " (Valutato)"
                            nodoAnalisideiRischi.LeftImages.Add(Me.ImageListStatoRisultato.Images(1))
                        Case 2
                            nodoAnalisideiRischi.Text = nodoAnalisideiRischi.Text & " (Da Completare)"
                            nodoAnalisideiRischi.LeftImages.Add(Me.ImageListStatoRisultato.Images(2))
                    End Select
                    ' Unlike the other three result blocks, this one matches the
                    ' IntRevisioneAnalisi constants instead of literal numbers.
                    Select Case strIndiceElemento.reqArRisultato
                        Case IntRevisioneAnalisi.ActRisultato_NonApplicabile
                            nodoAnalisideiRischi.Text = nodoAnalisideiRischi.Text & " (Non Applicabile)"
                            nodoAnalisideiRischi.LeftImages.Add(Me.ImageListStatoRisultato.Images(3))
                        Case IntRevisioneAnalisi.ActRisultato_Conforme
                            nodoAnalisideiRischi.Text = nodoAnalisideiRischi.Text & " (Conforme)"
                            nodoAnalisideiRischi.LeftImages.Add(Me.ImageListStatoRisultato.Images(4))
                        Case IntRevisioneAnalisi.ActRisultato_NonConforme
                            nodoAnalisideiRischi.Text = nodoAnalisideiRischi.Text & " (Non Conforme)"
                            nodoAnalisideiRischi.LeftImages.Add(Me.ImageListStatoRisultato.Images(5))
                    End Select
                    ' REV nodes are added at the top level of the tree, in the order the items
                    ' appear in the collection.
                    Me.trvAnalisideiRischi.Nodes.Add(nodoAnalisideiRischi)

                    'POPOLAMENTO RAMO FASCICOLO TECNICO
                    'Crea il nodo  aggiungendolo alla collection
                    nodoFascicoloTecnico = New Infragistics.Win.UltraWinTree.UltraTreeNode
                    nodoFascicoloTecnico.Key = strIndiceElemento.codificaElemento
                    nodoFascicoloTecnico.Text = strIndiceElemento.descrizioneElemento
                    nodoFascicoloTecnico.Expanded = True
                    Select Case strIndiceElemento.reqFtStato
                        Case 0 'DA VALUTARE
                            nodoFascicoloTecnico.Text = nodoFascicoloTecnico.Text & " (Da Valutare)"
                            nodoFascicoloTecnico.LeftImages.Add(Me.ImageListStatoRisultato.Images(0))
                        Case 1 'VALUTATO
                            nodoFascicoloTecnico.Text = nodoFascicoloTecnico.Text & " (Valutato)"
                            nodoFascicoloTecnico.LeftImages.Add(Me.ImageListStatoRisultato.Images(1))
                        Case 2
                            nodoFascicoloTecnico.Text = nodoFascicoloTecnico.Text & " (Da Completare)"
                            nodoFascicoloTecnico.LeftImages.Add(Me.ImageListStatoRisultato.Images(2))
                    End Select
                    ' The technical-file results take the values 1 to 4. Value 4 ("Applicabile")
                    ' reuses image 4, the same image as "Conforme", so the two differ only in
                    ' their text.
                    Select Case strIndiceElemento.reqFtRisultato
                        Case 1
                            nodoFascicoloTecnico.Text = nodoFascicoloTecnico.Text & " (Non Applicabile)"
                            nodoFascicoloTecnico.LeftImages.Add(Me.ImageListStatoRisultato.Images(3))
                        Case 2
                            nodoFascicoloTecnico.Text = nodoFascicoloTecnico.Text & " (Conforme)"
                            nodoFascicoloTecnico.LeftImages.Add(Me.ImageListStatoRisultato.Images(4))
                        Case 3
                            nodoFascicoloTecnico.Text = nodoFascicoloTecnico.Text & " (Non Conforme)"
                            nodoFascicoloTecnico.LeftImages.Add(Me.ImageListStatoRisultato.Images(5))
                        Case 4
                            nodoFascicoloTecnico.Text = nodoFascicoloTecnico.Text & " (Applicabile)"
                            nodoFascicoloTecnico.LeftImages.Add(Me.ImageListStatoRisultato.Images(4))
                    End Select
                    Me.trvFascicoloTecnico.Nodes.Add(nodoFascicoloTecnico)

                End If

                ' This check is separate from the REV check. A COM item is attached to the REV
                ' roots most recently assigned to nodoAnalisideiRischi and nodoFascicoloTecnico,
                ' so COM items must follow their REV item in the collection.
                If strIndiceElemento.tipoElemento = "COM" Then
                    'POPOLAMENTO RAMO ANALISI DEI RISCHI
                    'Crea il nodo  aggiungendolo alla collection
                    nodoElemento = New Infragistics.Win.UltraWinTree.UltraTreeNode
                    nodoElemento.Key = strIndiceElemento.codificaElemento
                    nodoElemento.Text = strIndiceElemento.descrizioneElemento
                    nodoElemento.Expanded = True
                    ' The component state here uses arrStato and arrRisultato, not the REV fields.
                    ' The risk-analysis result for a component has no case 4, so a value of 4 adds
                    ' nothing to this node.
                    Select Case strIndiceElemento.arrStato
                        Case 0 'DA VALUTARE
                            nodoElemento.Text = nodoElemento.Text & " (Da Valutare)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(0))
                        Case 1 'VALUTATO
                            nodoElemento.Text = nodoElemento.Text & " (Valutato)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(1))
                        Case 2
                            nodoElemento.Text = nodoElemento.Text & " (Da Completare)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(2))
                    End Select
                    Select Case strIndiceElemento.arrRisultato
                        Case 1
                            nodoElemento.Text = nodoElemento.Text & " (Non Applicabile)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(3))
                        Case 2
                            nodoElemento.Text = nodoElemento.Text & " (Conforme)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(4))
                        Case 3
                            nodoElemento.Text = nodoElemento.Text & " (Non Conforme)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(5))
                    End Select
                    ' The parent is looked up by key among the top-level nodes. A COM item that
                    ' comes before any REV item leaves nodoAnalisideiRischi as Nothing, so this
                    ' line throws and the Catch reports the error.
                    Me.trvAnalisideiRischi.Nodes(nodoAnalisideiRischi.Key).Nodes.Add(nodoElemento)

                    'POPOLAMENTO RAMO FASCICOLO TECNICO
                    'Crea il nodo  aggiungendolo alla collection
                    nodoElemento = New Infragistics.Win.UltraWinTree.UltraTreeNode
                    nodoElemento.Key = strIndiceElemento.codificaElemento
                    nodoElemento.Text = strIndiceElemento.descrizioneElemento
                    nodoElemento.Expanded = True
                    Select Case strIndiceElemento.ftrStato
                        Case 0 'DA VALUTARE
                            nodoElemento.Text = nodoElemento.Text & " (Da Valutare)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(0))
                        Case 1 'VALUTATO
                            nodoElemento.Text = nodoElemento.Text & " (Valutato)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(1))
                        Case 2
                            nodoElemento.Text = nodoElemento.Text & " (Da Completare)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(2))
                    End Select
                    Select Case strIndiceElemento.ftrRisultato
                        Case 1
                            nodoElemento.Text = nodoElemento.Text & " (Non Applicabile)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(3))
                        Case 2
                            nodoElemento.Text = nodoElemento.Text & " (Conforme)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(4))
                        Case 3
                            nodoElemento.Text = nodoElemento.Text & " (Non Conforme)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(5))
                        Case 4
                            nodoElemento.Text = nodoElemento.Text & " (Applicabile)"
                            nodoElemento.LeftImages.Add(Me.ImageListStatoRisultato.Images(4))
                    End Select
                    ' The COM node is attached under the latest REV root of the technical-file
                    ' tree, using the same lookup by key as the risk-analysis tree.
                    Me.trvFascicoloTecnico.Nodes(nodoFascicoloTecnico.Key).Nodes.Add(nodoElemento)

                End If

            Next

        Catch ex As Exception
            ' The error message is shown with the application's display name as the caption. The
            ' form stays open, with the nodes added before the failure.
            MessageBox.Show(ex.Message, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click

        Me.Close()

    End Sub

    Private Sub btnEspandi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEspandi.Click

        'Espande tutti i rami del tree
        Try
            ' The tab keys are compared as literal strings. A tab with any other key expands
            ' nothing, and any error, such as having no selected tab, is swallowed by the empty
            ' Catch.
            If Me.utcIndiceValutazione.SelectedTab.Key = "tabAnalisideiRischi" Then
                Me.trvAnalisideiRischi.ExpandAll()
            End If
            If Me.utcIndiceValutazione.SelectedTab.Key = "tabFascicoloTecnico" Then
                Me.trvFascicoloTecnico.ExpandAll()
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnComprimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComprimi.Click

        'Collassa tutti i rami del tree
        Try
            ' This handler mirrors btnEspandi_Click and collapses only the tree on the selected
            ' tab. Errors are swallowed in the same way.
            If Me.utcIndiceValutazione.SelectedTab.Key = "tabAnalisideiRischi" Then
                Me.trvAnalisideiRischi.CollapseAll()
            End If
            If Me.utcIndiceValutazione.SelectedTab.Key = "tabFascicoloTecnico" Then
                Me.trvFascicoloTecnico.CollapseAll()
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub VaiAElemento()

        Try
            ' When the demo check returns True, the method stops before storing a key or closing
            ' the form.
            If ClassMain.IsVersioneDemoConMessaggio = True Then
                Exit Sub
            End If

            If Me.utcIndiceValutazione.SelectedTab.Key = "tabAnalisideiRischi" Then
                ' Only the first selected node is used. With no node selected, SelectedNodes(0)
                ' throws, the empty Catch swallows the error, and the form stays open with nothing
                ' stored.
                If Me.trvAnalisideiRischi.SelectedNodes(0).Key IsNot Nothing Then
                    ' Both REV and COM nodes take their key from codificaElemento, so the value
                    ' stored here is the same whether a root or a child node is selected.
                    ClassMain.AppStato.elementoSelezionatoIndicediValutazione = Me.trvAnalisideiRischi.SelectedNodes(0).Key
                End If
            End If

            If Me.utcIndiceValutazione.SelectedTab.Key = "tabFascicoloTecnico" Then
                If Me.trvFascicoloTecnico.SelectedNodes(0).Key IsNot Nothing Then
                    ClassMain.AppStato.elementoSelezionatoIndicediValutazione = Me.trvFascicoloTecnico.SelectedNodes(0).Key
                End If
            End If
            ' The key is stored before Close, so it is already set when the form closes. Close
            ' runs even when the tab key matched neither tree.
            Me.Close()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnVai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVai.Click

        Try
            ' VaiAElemento catches its own exceptions, so this Try only guards the call itself.
            VaiAElemento()
        Catch ex As Exception
        End Try

    End Sub

#End Region

End Class
