Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl

''' <summary>
''' The program's windows: the grids, tabs and tools behave as the program's jobs expect.
''' </summary>
Public Class FinestreTests

    <Fact>
    Public Sub UnClicSulMenuApreLaFinestraSoloQuandoLoStrumentoEAbilitato()
        Dim frm As frmMain = Programma.Avvia()
        Dim copertina As ToolStripItem = VoceDiMenu(frm, "mnuCopertina")
        Assert.False(copertina.Enabled)
        Assert.Empty(Programma.ConDialoghi(Sub() copertina.PerformClick()))

        Programma.NuovoDocumento(frm)

        Assert.True(copertina.Enabled)
        Dim visti = Programma.ConDialoghi(Sub() copertina.PerformClick())
        Assert.Contains(visti, Function(t) t.StartsWith("FrmEditCopertina"))
    End Sub

    <Fact>
    Public Sub LArchivioNormeMostraLeRigheConLaDisposizioneDelDesigner()
        Dim frm As frmMain = Programma.Avvia()
        Programma.NuovoDocumento(frm)
        Using archivio As New FrmArchivioNorme
            archivio.Show()
            Application.DoEvents()
            Dim griglia As UltraGrid = archivio.grdArchivioNorme

            ' Norms only (no directives "U" or dispositions "L"), with the reference the InitializeRow handler builds.
            Assert.Equal(3, griglia.Rows.Count)
            Assert.Equal("UNI EN ISO 12100 Rev. (2010)", griglia.Rows(0).Cells("norRiferimentoCompleto").Text)
            Assert.Same(griglia.Rows(0), griglia.ActiveRow)

            ' Activating a row selects it, through the form's AfterRowActivate handler.
            griglia.ActiveRow = griglia.Rows(2)
            Assert.True(griglia.Rows(2).Selected)
            Assert.Equal(1, griglia.Selected.Rows.Count)
            Assert.Same(griglia.Rows(2), griglia.Selected.Rows(0))
        End Using
    End Sub

    <Fact>
    Public Sub OgniSchedaMostraLaSuaPaginaETornareAlFascicoloRiportaAlRiepilogo()
        Dim frm As frmMain = Programma.Avvia()
        Programma.NuovoDocumento(frm)
        frm.ObjTree.SelectedNode = Programma.Nodo(frm.ObjTree.Nodes, "COM,1.1.2_1,")
        Application.DoEvents()
        frm.utcMain.Tabs("fascicolo").Selected = True
        frm.utcFascicoloTecnico.Tabs("valutazione").Selected = True
        Application.DoEvents()
        Assert.True(frm.utcFascicoloTecnico.Tabs("valutazione").TabPage.Visible)
        Assert.False(frm.utcFascicoloTecnico.Tabs("riepilogo").TabPage.Visible)

        frm.utcMain.Tabs("analisi").Selected = True
        frm.utcMain.Tabs("fascicolo").Selected = True
        Application.DoEvents()

        Assert.Equal("riepilogo", frm.utcFascicoloTecnico.SelectedTab.Key)
        Assert.True(frm.utcFascicoloTecnico.Tabs("riepilogo").TabPage.Visible)
        Assert.False(frm.utcFascicoloTecnico.Tabs("valutazione").TabPage.Visible)
        Assert.False(frm.utcMain.Tabs("analisi").TabPage.Visible)
    End Sub

    ' The menu entry or tool bar button the tool bar manager shows for a tool.
    Private Shared Function VoceDiMenu(ByVal frm As Form, ByVal chiave As String) As ToolStripItem
        Dim voci As New List(Of ToolStripItem)
        Dim raccogli As Action(Of ToolStripItemCollection) = Nothing
        raccogli = Sub(items)
                       For Each voce As ToolStripItem In items
                           voci.Add(voce)
                           If TypeOf voce Is ToolStripDropDownItem Then raccogli(DirectCast(voce, ToolStripDropDownItem).DropDownItems)
                       Next
                   End Sub
        Dim daVedere As New Queue(Of Control)({frm})
        While daVedere.Count > 0
            Dim c = daVedere.Dequeue()
            If TypeOf c Is ToolStrip Then raccogli(DirectCast(c, ToolStrip).Items)
            For Each figlio As Control In c.Controls
                daVedere.Enqueue(figlio)
            Next
        End While
        Return voci.First(Function(v) v.Name = chiave)
    End Function

End Class
