''' <summary>The program's start: defaults, licence check, modules.</summary>
Public Class AvvioTests

    <Fact>
    Public Sub AvvioTrovaIlModuloAccantoAlProgramma()
        Programma.Avvia()

        ' The stored path is normalised to the platform's separator before comparing, so the check
        ' holds whether or not the program writes backslashes.
        Assert.Equal(Path.Combine(ClassMain.AppDefault.pathApp, "DirMod"), ClassMain.AppDefault.pathModuliValutativi.Replace("\", Path.DirectorySeparatorChar))
        Assert.Equal("Demo", ClassMain.AppRegistrazione.regModalita)
        Assert.Equal(3, ClassMain.Moduli.Count)
        Assert.Equal("VF5", ClassMain.ModuloValido.software)
        Assert.Equal(8, ClassMain.ModuloValido.versione)
    End Sub

End Class
