''' <summary>Dialogs shown modally as the program shows them: a button that moves on, or refuses an
''' empty choice, leaves the window open.</summary>
Public Class DialoghiTests

    <Theory>
    <InlineData("MostraStampa")>
    <InlineData("MostraConvertiDocumento")>
    <InlineData("MostraDistibuzioneDocumento")>
    <InlineData("MostraImportaVersionePrecedente")>
    <InlineData("ValutazioneAssistitaAr")>
    Public Sub AvantiPassaAlPassoSuccessivoELasciaApertaLaProcedura(ByVal mostra As String)
        Dim frm As frmMain = Programma.Avvia()
        Programma.NuovoDocumento(frm)
        ' The comma the guided assessment works on.
        Programma.SelezionaComma(frm, "1.1.2_1")
        Dim risultato As DialogResult = DialogResult.Abort
        Dim indietro As Boolean
        Programma.ConDialoghi(Sub() Programma.ChiamaSu(frm, mostra),
                              Sub(f)
                                  For Each si As CheckBox In f.Controls.Find("chkSi", True)
                                      si.Checked = True
                                  Next
                                  Controllo(Of Button)(f, "btnAvanti").PerformClick()
                                  Application.DoEvents()
                                  risultato = f.DialogResult
                                  indietro = Controllo(Of Control)(f, "btnIndietro").Enabled
                              End Sub)

        Assert.Equal(DialogResult.None, risultato)
        Assert.True(indietro)
    End Sub

    ''' <summary>Copy, the type editor and an empty filter do their work in the window and leave it open.</summary>
    <Theory>
    <InlineData("NuovoArValutazione", "btnCopiaTutto")>
    <InlineData("MostraProprietaDocumento", "btnModificaTipologia")>
    <InlineData("FiltroArchivio", "btnMostraFiltro")>
    Public Sub UnPulsanteCheNonChiudeLasciaApertaLaFinestra(ByVal mostra As String, ByVal bottone As String)
        Dim frm As frmMain = Programma.Avvia()
        Programma.NuovoDocumento(frm)
        Programma.SelezionaComma(frm, "1.1.2_1")
        ClassMain.AppStato.filtroArchivioNormeTesto = ""
        ' The norms filter opens from the norms archive, the others from the main window.
        Dim da As Object = If(mostra = "FiltroArchivio", New FrmArchivioNorme(), frm)
        Dim risultato As DialogResult = DialogResult.Abort
        Dim cliccato As Boolean
        Programma.ConDialoghi(Sub() Programma.ChiamaSu(da, mostra),
                              Sub(f)
                                  ' A window the click opens (the type editor) is left to close as Cancel.
                                  If cliccato Then Exit Sub
                                  cliccato = True
                                  Controllo(Of Button)(f, bottone).PerformClick()
                                  Application.DoEvents()
                                  risultato = f.DialogResult
                              End Sub)

        Assert.Equal(DialogResult.None, risultato)
    End Sub

End Class
