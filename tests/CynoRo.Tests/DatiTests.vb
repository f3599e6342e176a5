''' <summary>
''' The data the program reads and writes: the module found beside the program, its text turned
''' readable, and a document's rows written through the save data layer and read back.
''' </summary>
Public Class DatiTests

    <Fact>
    Public Sub IlModuloAccantoAlProgrammaSiCaricaConTestoLeggibile()
        Programma.Avvia()
        ClassMain.AppErrore.numero = 0

        Programma.Chiama("CaricaModuliValutativi")

        Assert.Equal(0, ClassMain.AppErrore.numero)
        Assert.Equal("modulo.dsm", Path.GetFileName(ClassMain.ModuloValido.percorsomodulovalutativo))
        Assert.True(File.Exists(ClassMain.ModuloValido.percorsomodulosalvataggiovuoto))
        Assert.Equal("IT", ClassMain.ModuloValido.lingua)
        Assert.True(ClassMain.ModuloValido.versione >= 8)

        ClassMain.AppStato.filemodulovalutativo = ClassMain.ModuloValido.percorsomodulovalutativo
        ClassMain.caricaModuloValutativo()
        Assert.Equal(0, ClassMain.AppErrore.numero)
        Dim sezione = ClassMain.dlModulo.dsModulo.Sezioni.FindBysezNumero("A")
        Dim comma = ClassMain.dlModulo.dsModulo.Commi.FindBycomCodice("1.1.2_1")
        Assert.NotEqual("Fascicolo tecnico della macchina", sezione.sezTitolo)

        ClassMain.DecryptaModuloValutativo(ClassMain.dlModulo)

        Assert.Equal("Fascicolo tecnico della macchina", sezione.sezTitolo)
        Assert.Equal("C", sezione.sezTipo)
        Assert.Equal("Eliminazione o riduzione dei rischi", comma.comTitolo)
        Assert.Equal("1.1", comma.cvNumero)
    End Sub

    <Fact>
    Public Sub IlDocumentoSiRiempieERestituisceLeRigheScritteConIlLoroId()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim dl As ComponentSalvataggioDataLayer = ClassMain.dlSalvataggio
        Dim ds As XSalvataggio = dl.dsSalvataggio

        ' Every adapter of the component's first part reads the new document through its mapping.
        For Each da In New Common.DbDataAdapter() {dl.daElementiCompilativi, dl.daDatiModulo, dl.daVariabili, dl.daFtRiepilogo, dl.daFtValutazione, dl.daFtAllegati, dl.daFtImmagini}
            da.Fill(ds)
        Next
        For Each da In New Common.DbDataAdapter() {dl.daFtRiepilogoComCodice, dl.daFtValutazioneComCodice, dl.daFtAllegatiComCodice, dl.daFtImmaginiComCodice}
            da.SelectCommand.Parameters("comCodice").Value = "1.1.2_1"
            da.Fill(ds)
        Next
        Assert.Contains(ds.DatiModulo.Rows.Cast(Of XSalvataggio.DatiModuloRow)(), Function(r) r.dmTipo = "MODULOSALVATAGGIO" AndAlso r.dmSoftware = "VF5" AndAlso r.dmVersione = ClassMain.ModuloValido.versione)
        Assert.Equal(0, ds.FtValutazione.Count)

        ' Each row gets the id the file gave it, through the program's RowUpdated handler.
        Dim prima = AggiungiValutazione(dl, "1.1.2_1", "Prima")
        Dim seconda = AggiungiValutazione(dl, "1.1.2_1", "Seconda")
        Dim intestazione = ds.Intestazioni.NewIntestazioniRow()
        intestazione.intCodice = "intestazione"
        intestazione.intAzienda = "Officine Rossi"
        intestazione.intData = "01/02/2024"
        intestazione.intDocumentoNumero = "FT-1"
        intestazione.intRevisioneNumero = "0"
        intestazione.intFile = ""
        intestazione.intPercorso = ""
        ds.Intestazioni.AddIntestazioniRow(intestazione)
        dl.daIntestazioni.Update(CType(ds.Intestazioni, DataTable))

        Assert.True(prima.ftvId > 0)
        Assert.NotEqual(prima.ftvId, seconda.ftvId)
        Assert.Equal(DataRowState.Unchanged, seconda.RowState)
        Dim idPrima As Integer = prima.ftvId
        Dim idSeconda As Integer = seconda.ftvId

        Programma.Apri(frm, documento)
        ds.FtValutazione.Clear()
        dl.daFtValutazioneComCodice.SelectCommand.Parameters("comCodice").Value = "1.1.2_1"
        dl.daFtValutazioneComCodice.Fill(ds.FtValutazione)
        dl.daIntestazioni.Fill(ds.Intestazioni)

        Assert.Equal("Prima", ds.FtValutazione.FindByftvId(idPrima).ftvCO)
        Assert.Equal("Seconda", ds.FtValutazione.FindByftvId(idSeconda).ftvCO)
        Assert.Equal("Officine Rossi", ds.Intestazioni.FindByintCodice("intestazione").intAzienda)
    End Sub

    <Fact>
    Public Sub UnaModificaEUnaCancellazioneRestanoNelDocumento()
        Dim frm As frmMain = Programma.Avvia()
        Dim documento As String = Programma.NuovoDocumento(frm)
        Dim dl As ComponentSalvataggioDataLayer = ClassMain.dlSalvataggio
        Dim ds As XSalvataggio = dl.dsSalvataggio
        ds.FtValutazione.Clear()
        Dim tenuta = AggiungiValutazione(dl, "1.1.2_1", "Da cambiare")
        Dim tolta = AggiungiValutazione(dl, "1.1.2_1", "Da togliere")

        tenuta.ftvCO = "Cambiata"
        tolta.Delete()
        dl.daFtValutazione.Update(ds.FtValutazione)
        Dim idTenuta As Integer = tenuta.ftvId

        Programma.Apri(frm, documento)
        ds.FtValutazione.Clear()
        dl.daFtValutazione.Fill(ds.FtValutazione)
        Assert.Equal(1, ds.FtValutazione.Count)
        Assert.Equal("Cambiata", ds.FtValutazione(0).ftvCO)
        Assert.Equal(idTenuta, ds.FtValutazione(0).ftvId)
    End Sub

    ' A new row written at once, as the program's edit form writes it.
    Private Shared Function AggiungiValutazione(ByVal dl As ComponentSalvataggioDataLayer, ByVal comma As String, ByVal commento As String) As XSalvataggio.FtValutazioneRow
        Dim ds As XSalvataggio = dl.dsSalvataggio
        Dim riga = ds.FtValutazione.NewFtValutazioneRow()
        riga.comCodice = comma
        riga.ftvCO = commento
        riga.ftvEC = "Sì"
        riga.ftvMA = ""
        riga.ftvOrdine = ds.FtValutazione.Count + 1
        ds.FtValutazione.AddFtValutazioneRow(riga)
        dl.daFtValutazione.Update(ds.FtValutazione)
        Return riga
    End Function

End Class
