''' <summary>
''' A dialog that offers buttons to close it, open a help file and launch a tutorial, the last two
''' from files in the application folder. Help and tutorial build the path as pathApp plus a
''' backslash plus a configured file name, check the file exists, and start it; otherwise they show
''' a warning. Any error while starting is shown in a message box. When the form closes, it clears
''' the shared reference held in ClassMain.AppStato.istanzaFrmTooltip. If the checkbox is ticked, it
''' also passes "0" for the "ShowTooltip" key to ClassMain.SetHKCUKey.
''' </summary>
Public Class FrmTooltip
    Inherits System.Windows.Forms.Form


    Private Sub btnVF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVF.Click
        Try
            ' Closing raises Closed, so FrmTooltip_Closed runs next and does the cleanup.
            Me.Close()
        Catch exc As Exception
        End Try
    End Sub


    Private Sub FrmTooltip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub FrmTooltip_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Try
            ClassMain.AppStato.istanzaFrmTooltip = Nothing
            ' The value is written only when the box is ticked, so closing with it unticked leaves
            ' any stored value as it was.
            If Me.chkNonMostrareSuggerimenti.Checked = True Then
                Dim nomechiave As String = "ShowTooltip"
                ClassMain.SetHKCUKey(nomechiave, "0")
            End If
        Catch exc As Exception

        End Try
    End Sub

    Private Sub btnGuida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuida.Click
        Try
            MostraAiuto()
        Catch exc As Exception

        End Try

    End Sub
    Private Sub MostraAiuto()
        Try
            ' Checking existence first turns a missing file into a plain message instead of an
            ' exception from Process.Start.
            If System.IO.File.Exists(ClassMain.AppDefault.pathApp & "\" & ClassMain.AppPreImpostazioni.fileGuidaInLinea) Then
                System.Diagnostics.Process.Start(ClassMain.RacchiudiDoppiApici(ClassMain.AppDefault.pathApp & "\" & ClassMain.AppPreImpostazioni.fileGuidaInLinea))
            Else
                MessageBox.Show("Aiuto non disponibile", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

        End Try
    End Sub
    Private Sub btnTutorial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial.Click
        Try
            If System.IO.File.Exists(ClassMain.AppDefault.pathApp & "\" & ClassMain.AppPreImpostazioni.fileTutorial) Then
                Dim myPsi As New System.Diagnostics.ProcessStartInfo()
                myPsi.FileName = ClassMain.RacchiudiDoppiApici(ClassMain.AppDefault.pathApp & "\" & ClassMain.AppPreImpostazioni.fileTutorial)
                myPsi.Arguments = ""
                ' Shell execution lets a non-executable file open with its associated program.
                myPsi.UseShellExecute = True
                ' ScorporaFilePercorso is called with mode 2 on the same full path as FileName.
                myPsi.WorkingDirectory = ClassMain.ScorporaFilePercorso(ClassMain.AppDefault.pathApp & "\" & ClassMain.AppPreImpostazioni.fileTutorial, 2)
                System.Diagnostics.Process.Start(myPsi)
            Else
                MessageBox.Show("Tutorial non disponibile", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

End Class
