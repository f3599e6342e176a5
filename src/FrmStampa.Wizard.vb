' Runs a five-step print wizard on a tabbed form and writes the chosen print to a file. On load
' the shared statoStampa values are reset and copied into the controls, and Back/Next move a step
' counter that ControllerWizard turns into one visible tab and a set of enabled buttons. Step 2
' runs a file check once per session, and step 5 copies the controls back into statoStampa and
' builds a summary. Starting the print validates the target file, runs a builder picked by print
' type, checks for user cancellation, writes the shared sb buffer to disk and may open the file or
' its folder, with the three StatoUI methods keeping buttons and the in-progress flag in step.
#Region "Imports"

Imports CynoRo.ClassMain
Imports RegSw.RegistryServices
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTree
Imports System.Xml
Imports System.IO
Imports System.Text

#End Region

Partial Public Class FrmStampa
    Inherits System.Windows.Forms.Form


#Region "Strutture dati user"

#End Region


#Region "Gestione pannello wizard"

    ''' <summary>
    ''' The order matters: InizializzaStampa sets staSequenzaWizard to 1 and syncs the controls
    ''' before ControllerWizard reads the step.
    ''' </summary>
    Private Sub FrmStampa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InizializzaStampa()
        ControllerWizard()
    End Sub


    ''' <summary>
    ''' Hides every tab, then shows only the tab for the current step (step n shows tab n-1) and
    ''' sets the navigation buttons. A step outside 1..5 leaves every tab hidden. Back is disabled
    ''' on step 1 and Next on step 5, which keeps the counter within range through the buttons
    ''' alone. Exceptions are swallowed, so a failure midway leaves the form partly updated.
    ''' </summary>
    Private Sub ControllerWizard()
        Try
            Dim i As Integer = 0
            For i = 0 To Me.utcStampa.Tabs.Count - 1
                Me.utcStampa.Tabs(i).Visible = False
            Next

            Select Case statoStampa.staSequenzaWizard
                Case 1
                    Me.utcStampa.Tabs(0).Visible = True
                    Me.btnIndietro.Enabled = False
                    Me.btnAnnulla.Enabled = True
                    Me.btnAvanti.Enabled = True
                    Me.btnFine.Enabled = False

                Case 2
                    Me.utcStampa.Tabs(1).Visible = True
                    Me.btnIndietro.Enabled = True
                    Me.btnAnnulla.Enabled = True
                    Me.btnAvanti.Enabled = True
                    Me.btnFine.Enabled = False
                    ' The staControlloFilesEseguito guard runs ControlloFiles only the first time
                    ' step 2 is reached after InizializzaStampa. Going back and forward again
                    ' reuses the stored ClassMain.esitoControlloFiles.
                    If statoStampa.staControlloFilesEseguito = False Then
                        ClassMain.ControlloFiles(False)
                        statoStampa.staControlloFilesEseguito = True
                    End If
                    ' This label text is later copied into the step-5 summary by
                    ' MostraInformazionidiRiepilogo.
                    If ClassMain.esitoControlloFiles Then
                        Me.lblControlloFiles.Text = "Nessun errore rilevato"
                    Else
                        Me.lblControlloFiles.BackColor = Color.Red
                        Me.lblControlloFiles.Text = "Sono stati rilevati errori nel controllo files"
                    End If

                Case 3
                    Me.utcStampa.Tabs(2).Visible = True
                    Me.btnIndietro.Enabled = True
                    Me.btnAnnulla.Enabled = True
                    Me.btnAvanti.Enabled = True
                    Me.btnFine.Enabled = False

                Case 4
                    Me.utcStampa.Tabs(3).Visible = True
                    Me.btnIndietro.Enabled = True
                    Me.btnAnnulla.Enabled = True
                    Me.btnAvanti.Enabled = True
                    Me.btnFine.Enabled = False

                Case 5
                    Me.utcStampa.Tabs(4).Visible = True
                    Me.btnIndietro.Enabled = True
                    Me.btnAnnulla.Enabled = True
                    Me.btnAvanti.Enabled = False
                    ' Starting the print is possible only from this last step.
                    Me.btnAvviaStampa.Enabled = True
                    Me.btnAnnullaStampa.Enabled = False
                    Me.btnFine.Enabled = False
                    ' Controls are copied into statoStampa each time step 5 is entered.
                    ' AvviaProcessoStampa reads statoStampa rather than the controls, so choices
                    ' made on earlier tabs take effect only by passing through here.
                    AssegnaParametriStampa()
                    MostraInformazionidiRiepilogo()
            End Select

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' While staEsecuzioneStampaInCorso is true, every close request is cancelled, including the
    ''' title-bar close. This matters because ScriviLog pumps messages with DoEvents during the
    ''' print run.
    ''' </summary>
    Private Sub FrmStampa_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Nothing sets the flag, so this check cancels no close.
        If Me.flagannullachiusuraform Then
            e.Cancel = True
            Me.flagannullachiusuraform = False
        End If

        If statoStampa.staEsecuzioneStampaInCorso = True Then
            e.Cancel = True
            Me.flagannullachiusuraform = False
        End If
    End Sub


    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Try
            ' Clear the flag first so that this close goes through.
            Me.flagannullachiusuraform = False
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub


    Private Sub btnIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndietro.Click
        Try
            ' There is no bounds check here. This relies on btnIndietro being disabled on step 1
            ' and during a print run.
            statoStampa.staSequenzaWizard -= 1
            ControllerWizard()
        Catch ex As Exception
        End Try
    End Sub


    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click
        Try
            ' There is no upper bound check. This relies on btnAvanti being disabled on step 5.
            statoStampa.staSequenzaWizard += 1
            ControllerWizard()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' btnFine is enabled only by StatoUIFineStampa, after a print has completed.
    ''' </summary>
    Private Sub btnFine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFine.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

#End Region


#Region "Impostazioni iniziali stampa"

    ''' <summary>
    ''' Sets the defaults and then pushes them into the controls so the controls start out matching
    ''' the state. The defaults are type AR, step 1, an empty file, the times font and "open folder"
    ''' off. "Open file" is on only when AppPreferenze.showFileStampa is 1.
    ''' </summary>
    Private Sub InizializzaStampa()
        Try
            statoStampa.staTipo = "AR"
            statoStampa.staTipoDescrizione = "Analisi dei Rischi"
            statoStampa.staSequenzaWizard = 1
            statoStampa.staFile = ""
            statoStampa.staEsecuzioneStampaInCorso = False
            statoStampa.staEsecuzioneStampaInCorsoAnnullata = False

            ' Clearing this flag makes step 2 run the file check again for this wizard session.
            statoStampa.staControlloFilesEseguito = False

            statoStampa.staFontStampa = "times"
            If AppPreferenze.showFileStampa = 1 Then
                statoStampa.staApriFile = True
            Else
                statoStampa.staApriFile = False
            End If
            statoStampa.staApriCartella = False

            SelezionaTipoStampa()
            SelezionaOpzioniStampa()

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Each If stands alone, so if several type radios were checked the last one, TD, would win. If
    ''' no radio is checked, staTipo keeps its previous value. The font choice works the same way:
    ''' with neither font radio checked, the earlier font stays.
    ''' </summary>
    Private Sub AssegnaParametriStampa()
        Try
            If Me.rdbAR.Checked = True Then
                statoStampa.staTipo = "AR"
                statoStampa.staTipoDescrizione = "Analisi dei Rischi"
            End If
            If Me.rdbAC.Checked = True Then
                statoStampa.staTipo = "AC"
                statoStampa.staTipoDescrizione = "Valutazione Stima Riduzione dei Rischi"
            End If
            If Me.rdbVR.Checked = True Then
                statoStampa.staTipo = "VR"
                statoStampa.staTipoDescrizione = "Valutazione Stima Riduzione dei Rischi Completa"
            End If
            If Me.rdbFT.Checked = True Then
                statoStampa.staTipo = "FT"
                statoStampa.staTipoDescrizione = "Fascicolo Tecnico"
            End If
            If Me.rdbTD.Checked = True Then
                statoStampa.staTipo = "TD"
                statoStampa.staTipoDescrizione = "ToDo List"
            End If

            ' The path is taken as typed and may be empty. ControlloElementiStampa rejects an
            ' empty path before anything is written.
            statoStampa.staFile = Me.txtFile.Text

            If Me.rdbFontTimes.Checked = True Then
                statoStampa.staFontStampa = "times"
            End If
            If Me.rdbFontArial.Checked = True Then
                statoStampa.staFontStampa = "arial"
            End If
            If Me.chkApriFile.Checked = True Then
                statoStampa.staApriFile = True
            Else
                statoStampa.staApriFile = False
            End If
            If Me.chkApriCartella.Checked = True Then
                statoStampa.staApriCartella = True

            Else
                statoStampa.staApriCartella = False
            End If

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Builds the summary from the controls rather than from statoStampa: the type line, the file
    ''' path, then the file-check label text, with a blank line between each. For example, AR with
    ''' file C:\a.xml gives "Tipo Stampa: Analisi dei Rischi", a blank line, "File Stampa:
    ''' C:\a.xml", a blank line, and "Controllo Files: Nessun errore rilevato".
    ''' </summary>
    Private Sub MostraInformazionidiRiepilogo()
        Try
            Me.lblRiepilogo.Text = ""
            If Me.rdbAR.Checked = True Then
                Me.lblRiepilogo.Text += "Tipo Stampa: Analisi dei Rischi" & Environment.NewLine & Environment.NewLine
            End If
            If Me.rdbAC.Checked = True Then
                Me.lblRiepilogo.Text += "Tipo Stampa: Valutazione Stima Riduzione dei Rischi" & Environment.NewLine & Environment.NewLine
            End If
            If Me.rdbVR.Checked = True Then
                Me.lblRiepilogo.Text += "Tipo Stampa: Valutazione Stima Riduzione dei Rischi Completa" & Environment.NewLine & Environment.NewLine
            End If
            If Me.rdbFT.Checked = True Then
                Me.lblRiepilogo.Text += "Tipo Stampa: Fascicolo Tecnico" & Environment.NewLine & Environment.NewLine
            End If
            If Me.rdbTD.Checked = True Then
                Me.lblRiepilogo.Text += "Tipo Stampa: ToDo List" & Environment.NewLine & Environment.NewLine
            End If

            Me.lblRiepilogo.Text = Me.lblRiepilogo.Text & "File Stampa: " & Me.txtFile.Text & Environment.NewLine & Environment.NewLine
            Me.lblRiepilogo.Text = Me.lblRiepilogo.Text & "Controllo Files: " & Me.lblControlloFiles.Text

        Catch ex As Exception
            ' On any error the summary is emptied rather than left half built.
            Me.lblRiepilogo.Text = ""
        End Try
    End Sub


    ''' <summary>
    ''' Maps a staTipo code to its radio button. An unknown code checks none of them.
    ''' </summary>
    Private Sub SelezionaTipoStampa()
        Try
            Select Case Me.statoStampa.staTipo
                Case "AR"
                    Me.rdbAR.Checked = True
                Case "AC"
                    Me.rdbAC.Checked = True
                Case "VR"
                    Me.rdbVR.Checked = True
                Case "FT"
                    Me.rdbFT.Checked = True
                Case "TD"
                    Me.rdbTD.Checked = True
            End Select

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Mirrors the open-file, open-folder and font state into the controls. The font comparison
    ''' ignores case through ToLower, and a font other than times or arial checks neither radio.
    ''' </summary>
    Private Sub SelezionaOpzioniStampa()
        Try
            If Me.statoStampa.staApriFile = True Then
                Me.chkApriFile.Checked = True
            Else
                Me.chkApriFile.Checked = False
            End If

            If Me.statoStampa.staApriCartella = True Then
                Me.chkApriCartella.Checked = True
            Else
                Me.chkApriCartella.Checked = False
            End If

            If Me.statoStampa.staFontStampa.ToLower = "times" Then
                Me.rdbFontTimes.Checked = True
            End If
            If Me.statoStampa.staFontStampa.ToLower = "arial" Then
                Me.rdbFontArial.Checked = True
            End If

        Catch ex As Exception
        End Try
    End Sub


#End Region


#Region "Gestione stampa"

    Private Sub btnSfogliaFileStampa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSfogliaFileStampa.Click
        Try
            ' Cancelling the dialog returns an empty string, which clears the textbox.
            Me.txtFile.Text = Me.SelezioneFileSalvataggio

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Returns the chosen path, or an empty string on cancel or error. The suggested name comes
    ''' from ComponiNomeFileXML. OverwritePrompt asks before replacing an existing file, while
    ''' CheckFileExists set to False allows new names.
    ''' </summary>
    Private Function SelezioneFileSalvataggio() As String
        Dim risultato As String = ""
        Try
            Dim dialogoOpenFile As New SaveFileDialog
            With dialogoOpenFile
                .Title = "Salva file di stampa..."
                .FileName = Me.ComponiNomeFileXML
                .Filter = "Files xml (*.xml)|*.xml|Tutti i files (*.*)|*.*"
                .FilterIndex = 0
                .RestoreDirectory = True
                .CheckFileExists = False
                .CheckPathExists = True
                .OverwritePrompt = True
                .ValidateNames = True

                If .ShowDialog = DialogResult.OK Then
                    risultato = .FileName
                End If

            End With
        Catch ex As Exception
            risultato = ""
        End Try
        Return risultato
    End Function


    ''' <summary>
    ''' Builds the suggested file name from the name of ClassMain.AppStato.filesalvataggio. It
    ''' strips the extension and appends a suffix for the selected print type plus ".xml". With no
    ''' type radio checked there is no suffix. Any exception, such as an invalid path, yields an
    ''' empty string.
    ''' </summary>
    Private Function ComponiNomeFileXML() As String
        Try
            Dim risultato As String = ""
            Dim descrizioneFile As String = ""
            Dim estensioneFile As String = ".xml"


            If Me.rdbAR.Checked Then
                descrizioneFile = "_ar"
            End If
            If Me.rdbAC.Checked Then
                descrizioneFile = "_vsrr"
            End If
            If Me.rdbVR.Checked Then
                descrizioneFile = "_vsrrc"
            End If
            If Me.rdbFT.Checked Then
                descrizioneFile = "_ft"
            End If
            If Me.rdbTD.Checked Then
                descrizioneFile = "_td"
            End If

            Dim v_finfo As New System.IO.FileInfo(ClassMain.AppStato.filesalvataggio)
            ' For example, "progetto.dat" with AC selected: Name "progetto.dat" minus Extension
            ' ".dat" gives "progetto", then "_vsrr" and ".xml" give "progetto_vsrr.xml".
            risultato = v_finfo.Name.Replace(v_finfo.Extension, "") & descrizioneFile & estensioneFile
            Return risultato

        Catch ex As Exception
            Return ""
        End Try
    End Function


    Private Sub btnAvviaStampa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAvviaStampa.Click
        Try
            Me.AvviaProcessoStampa()

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Only sets a flag, which AvviaProcessoStampa checks once, after the builder returns and
    ''' before saving. The click is handled mid-print only when messages are pumped, such as by
    ''' Application.DoEvents in ScriviLog.
    ''' </summary>
    Private Sub btnAnnullaStampa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAnnullaStampa.Click
        Try
            Me.statoStampa.staEsecuzioneStampaInCorsoAnnullata = True
            Me.btnAnnullaStampa.Enabled = False

        Catch ex As Exception
            Me.btnAnnullaStampa.Enabled = True
        End Try
    End Sub


    ''' <summary>
    ''' Runs a pipeline in which each stage returns an empty string on success or an error message.
    ''' A non-empty message is logged, and StatoUIFermaStampa restores the buttons so the user can
    ''' retry. A full success ends in StatoUIFineStampa, which leaves only Fine enabled.
    ''' </summary>
    Private Sub AvviaProcessoStampa()
        Try
            Me.StatoUIAvviaStampa()
            Me.ScriviLog("Processo di stampa avviato...")

            'Controllo campi obbligatori
            Dim risultato1 As String = Me.ControlloElementiStampa
            If risultato1 <> "" Then
                Me.ScriviLog(risultato1)
                Me.StatoUIFermaStampa()
                Exit Sub
            End If

            'Crea struttura xml
            Dim risultato2 As String = ""
            ' AR and FT share the same builder. An unmatched staTipo leaves risultato2 empty, so
            ' the flow goes on to save whatever sb holds.
            Select Case statoStampa.staTipo
                Case "AR"
                    risultato2 = Me.StampaAnalisiDeiRischiFascicoloTecnico
                Case "FT"
                    risultato2 = Me.StampaAnalisiDeiRischiFascicoloTecnico
                Case "AC"
                    risultato2 = Me.StampaAnalisiDiCriticita
                Case "VR"
                    risultato2 = Me.StampaAnalisiDiCriticitaCompleta
                Case "TD"
                    risultato2 = Me.StampaToDoList
            End Select

            If risultato2 <> "" Then
                Me.ScriviLog(risultato2)
                Me.StatoUIFermaStampa()
                Exit Sub
            End If

            'Controllo annullamento stampa utente
            If statoStampa.staEsecuzioneStampaInCorsoAnnullata Then
                Me.ScriviLog("Stampa Interrotta. La stampa è stata annullata dall'utente")
                Me.StatoUIFermaStampa()
                Exit Sub
            End If

            'Salva su file di stampa
            Me.btnAnnullaStampa.Enabled = False
            Me.ScriviLog("Salvataggio file di stampa in corso...")
            Dim risultato4 As String = Me.CreaFileDiStampa()
            If risultato4 <> "" Then
                Me.ScriviLog(risultato4)
                Me.StatoUIFermaStampa()
                Exit Sub
            End If

            Me.ScriviLog("Processo di stampa terminato.")

            ' staApriFile comes from chkApriFile through AssegnaParametriStampa. When
            ' showFileStampaTipo is 1 the file opens with its default program; otherwise the
            ' program set in the preferences is passed to LanciaFile.
            If statoStampa.staApriFile = True Then
                If AppPreferenze.showFileStampaTipo = 1 Then
                    'Lancia con programma predefinito
                    Call LanciaFile(statoStampa.staFile, "", "")
                Else
                    'Lancia con programma specificato
                    Call LanciaFile(statoStampa.staFile, "", AppPreferenze.showFileStampaProgramma)
                End If
            End If

            If statoStampa.staApriCartella = True Then
                ' Opens the folder that ClassMain.ScorporaFilePercorso derives from staFile.
                Call LanciaCartella(ClassMain.ScorporaFilePercorso(statoStampa.staFile, 2))
            End If

            Me.StatoUIFineStampa()

        Catch ex As Exception
            ' Any exception that reaches here restores the ready-to-retry state without writing
            ' anything to the log.
            Me.StatoUIFermaStampa()
        End Try
    End Sub


    ''' <summary>
    ''' Marks the print as running and clears any earlier cancellation. It also starts a fresh log
    ''' and a new sb buffer, so a retry never reuses output from a failed run.
    ''' </summary>
    Private Sub StatoUIAvviaStampa()
        Try
            statoStampa.staEsecuzioneStampaInCorso = True
            statoStampa.staEsecuzioneStampaInCorsoAnnullata = False
            Me.btnAnnulla.Enabled = False
            Me.btnIndietro.Enabled = False
            Me.btnAvviaStampa.Enabled = False
            Me.btnAnnullaStampa.Enabled = True
            Me.txtLog.Text = ""
            sb = New StringBuilder
            Me.ProgressBarStampa.Value = 0
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Restores the retry state after a failure or cancellation. Back, Cancel and Start are enabled
    ''' again, and the in-progress flag is cleared so the form can close.
    ''' </summary>
    Private Sub StatoUIFermaStampa()
        Try
            statoStampa.staEsecuzioneStampaInCorso = False
            statoStampa.staEsecuzioneStampaInCorsoAnnullata = False
            Me.btnAnnulla.Enabled = True
            Me.btnIndietro.Enabled = True
            Me.btnAvviaStampa.Enabled = True
            Me.btnAnnullaStampa.Enabled = False
            Me.ProgressBarStampa.Value = 0
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Sets the final state: after a successful print only Fine is enabled, so the form can neither
    ''' go back nor print again.
    ''' </summary>
    Private Sub StatoUIFineStampa()
        Try
            statoStampa.staEsecuzioneStampaInCorso = False
            statoStampa.staEsecuzioneStampaInCorsoAnnullata = False
            Me.btnAnnulla.Enabled = False
            Me.btnIndietro.Enabled = False
            Me.btnAvviaStampa.Enabled = False
            Me.btnAnnullaStampa.Enabled = False
            Me.btnFine.Enabled = True
            Me.ProgressBarStampa.Value = 0
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Returns an empty string when the target is usable, otherwise messages that each start with a
    ''' newline. A file that does not exist yet is accepted. An existing file is rejected only when
    ''' ClassMain.FileIsAlreadyOpen reports it in use.
    ''' </summary>
    Private Function ControlloElementiStampa() As String
        Dim risultato As String = ""
        Try
            If statoStampa.staFile = "" Then
                risultato &= Environment.NewLine & "Si è verificato un errore durante il processo, non è stato selezionato il file per la stampa"
            End If
            If statoStampa.staFile <> "" Then
                If ClassMain.FileExist(statoStampa.staFile) Then
                    If ClassMain.FileIsAlreadyOpen(statoStampa.staFile) Then
                        risultato &= Environment.NewLine & "Si è verificato un errore durante il processo, il file per la stampa selezionato è utilizzato da un altro processo"
                    End If
                End If
            End If
        Catch ex As Exception
            risultato &= Environment.NewLine & "Si è verificato un errore durante il processo, non è stato possibile creare il file per la stampa"
        End Try
        Return risultato
    End Function


    ''' <summary>
    ''' Deletes any existing file, then writes the whole sb buffer to staFile. The Finally block
    ''' closes the writer even if Write throws, so the file handle is released before the error
    ''' message is returned.
    ''' </summary>
    Private Function CreaFileDiStampa() As String
        Dim risultato As String = ""
        Try
            If ClassMain.FileExist(statoStampa.staFile) Then
                File.Delete(statoStampa.staFile)
            End If

            Dim writer As New StreamWriter(statoStampa.staFile)
            Try
                writer.Write(sb.ToString)
            Finally
                writer.Close()
            End Try
            writer = Nothing


        Catch ex As Exception
            risultato &= Environment.NewLine & "Si è verificato un errore durante il processo, non è stato possibile creare il file per la stampa"
        End Try
        Return risultato
    End Function


    ''' <summary>
    ''' Appends a line to the log, then scrolls to the end by moving the caret to the last position.
    ''' Application.DoEvents then processes pending messages, so the log repaints and
    ''' btnAnnullaStampa clicks can be handled while a print is running.
    ''' </summary>
    Private Sub ScriviLog(ByVal dato As String)
        Try
            If Me.txtLog.Text = "" Then
                Me.txtLog.Text = dato
            Else
                Me.txtLog.Text = Me.txtLog.Text & Environment.NewLine & dato
            End If

            If Me.txtLog.TextLength <> 0 Then
                Me.txtLog.Select(Me.txtLog.TextLength, 1)
                Me.txtLog.ScrollToCaret()
            End If
            Application.DoEvents()

        Catch ex As Exception
        End Try
    End Sub


#End Region


End Class
