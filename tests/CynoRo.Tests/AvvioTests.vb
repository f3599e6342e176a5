''' <summary>The program's start: defaults, licence check, modules, main window.</summary>
Public Class AvvioTests

    <Fact>
    Public Sub AvvioTrovaIlModuloAccantoAlProgrammaEApreLaFinestraPrincipale()
        Dim frm As frmMain = Programma.Avvia()

        Assert.Equal(Path.Combine(ClassMain.AppDefault.pathApp, "DirMod"), ClassMain.AppDefault.pathModuliValutativi.Replace("\", Path.DirectorySeparatorChar))
        Assert.Equal("Demo", ClassMain.AppRegistrazione.regModalita)
        Assert.Equal(3, ClassMain.Moduli.Count)
        Assert.Equal("VF5", ClassMain.ModuloValido.software)
        Assert.Equal(8, ClassMain.ModuloValido.versione)
        Assert.True(frm.Visible)
    End Sub

    <Fact>
    Public Sub UnaFunzioneRiservataDalMenuMostraIlMessaggioDemo()
        Dim frm As frmMain = Programma.Avvia()
        Dim visti = Programma.ConDialoghi(Sub() Programma.Clicca(frm, "mnuDocumentiRecenti"))

        Assert.Contains(visti, Function(t) t.Contains("Funzione non disponibile in Versione Demo"))
    End Sub

End Class
