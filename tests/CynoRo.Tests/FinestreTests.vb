''' <summary>
''' The program's main window: the tools a document needs and the tabs follow the program's rules.
''' </summary>
Public Class FinestreTests

    ''' <summary>
    ''' The cover tool's enabled state follows whether a document is open. With one open, clicking
    ''' it shows the cover edit form.
    ''' </summary>
    <Fact>
    Public Sub UnoStrumentoDelDocumentoEDisabilitatoSenzaDocumentoEApreLaSuaFinestraConUnDocumento()
        Dim frm As frmMain = Programma.Avvia()
        Dim copertina = frm.UltraToolbarsManagerMain.Tools("mnuCopertina")
        Assert.False(copertina.SharedProps.Enabled)

        Programma.NuovoDocumento(frm)

        Assert.True(copertina.SharedProps.Enabled)
        Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuCopertina"))
        ' The dialog texts collected by ConDialoghi must include one starting with the form's
        ' name.
        Assert.Contains(visti, Function(t) t.StartsWith("FrmEditCopertina"))
    End Sub

    ''' <summary>
    ''' The evaluation tab is left selected inside the technical file. Switching to the analysis tab
    ''' and back must show the summary tab again.
    ''' </summary>
    <Fact>
    Public Sub TornareAlFascicoloRiportaAlRiepilogo()
        Dim frm As frmMain = Programma.Avvia()
        Programma.NuovoDocumento(frm)
        Programma.SelezionaComma(frm, "1.1.2_1", "fascicolo", "valutazione")

        frm.utcMain.Tabs("analisi").Selected = True
        frm.utcMain.Tabs("fascicolo").Selected = True
        ' Pending messages are processed so the tab selection handlers have run before the inner
        ' tab is checked.
        Application.DoEvents()

        Assert.Equal("riepilogo", frm.utcFascicoloTecnico.SelectedTab.Key)
    End Sub

End Class
