' Lets the user view and edit the application's preferences in a dialog. On load it first builds
' its working copies of the text font and the two label colours, then fills each page from
' AppPreferenze and AppDefault. On OK it validates the input, copies the controls into
' AppPreferenze, writes those values to the current user's registry through SetHKCUKey, refreshes
' the main form and closes. The registry step must follow the copy step, because it reads the
' AppPreferenze fields and the two path fields that the copy step fills. Browse and default
' buttons only change controls or working copies, so nothing is stored until OK; the one exception
' is the recent-documents button, which acts at once.
Imports CynoRo.Org.Mentalis.Utilities
''' <summary>
''' Each page is filled by a MostraPreferenze* routine and read back by the matching region of
''' SalvaConfigurazioneVariabili. A new setting therefore needs code in both places, plus a registry
''' write in SalvaConfigurazioneRegistro.
''' </summary>
Public Class FrmPreferenze
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Working copy of the text font. The font dialog and the default button replace it, and it is
    ''' stored only when OK runs SalvaConfigurazioneVariabili.
    ''' </summary>
    Private lFont As Font
    ''' <summary>
    ''' Working colour for the Analisi dei Rischi page labels. It is shown as btnColoreAr's
    ''' background and written to AppPreferenze only on OK.
    ''' </summary>
    Private lColorAR As Color
    ''' <summary>
    ''' Working colour for the Fascicolo Tecnico page labels, handled the same way as lColorAR but
    ''' shown on btnColoreFt.
    ''' </summary>
    Private lColorFT As Color

    ''' <summary>
    ''' Set to True when a saved path differs from the path the running application uses. Nothing in
    ''' this form sets it back to False. After OK it triggers the restart notice.
    ''' </summary>
    Private leModificheRichiedonoIlReboot As Boolean = False
    ''' <summary>
    ''' Filled from the path textboxes during SalvaConfigurazioneVariabili and then written to the
    ''' DirMod and DirDoc registry values. They hold meaningful values only after that routine has
    ''' run.
    ''' </summary>
    Private lpathModuliValutativi As String = ""
    Private lpathDocumentazione As String = ""

#Region "Pulsanti nella Bottom Panel"
    ''' <summary>
    ''' Saves only when validation passes. The sequence is: copy the controls into AppPreferenze,
    ''' persist to the registry, warn about a restart if needed, refresh the main form, close.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' When validation fails nothing is saved and the form stays open with the user's
            ' edits, so the field can be corrected and OK pressed again.
            If ValidazioneDati() = True Then
                ' This must run before SalvaConfigurazioneRegistro. It fills both the
                ' AppPreferenze fields and lpathModuliValutativi/lpathDocumentazione, which the
                ' registry routine reads.
                SalvaConfigurazioneVariabili()
                SalvaConfigurazioneRegistro()

                ' Only the path comparisons in SalvaConfigurazioneVariabili set this flag, so the
                ' notice appears only when a path was changed.
                If leModificheRichiedonoIlReboot Then
                    Dim vMsg As String = "Alcune delle modifiche apportate richiedono il riavvio dell'applicazione per essere applicate"
                    MessageBox.Show(vMsg, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                End If

                ' Called after both save steps, so the main form sees the updated AppPreferenze
                ' values.
                Call ImpostaPreferenzaFormMain()
                Me.Close()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Closes without calling either save routine. AppPreferenze and the registry are left as they
    ''' were, and the working font and colours are discarded with the form.
    ''' </summary>
    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    'Validazione dati prima del salvataggio
    Private Function ValidazioneDati() As Boolean
        ' Starts as valid; a failing check clears it and sets the message to show. Only the
        ' increment field is checked: its text must pass isNumeric before
        ' SalvaConfigurazioneVariabili parses it with Integer.Parse.
        Dim vRet As Boolean = True
        Dim vMsg As String = ""
        Try
            If Not isNumeric(txtIncremento.Text) Then
                vRet = False
                vMsg = "Il valore inserito per il campo Incremento di default Ordine non è valido"
            End If

            ' The error box appears only when a check failed. vRet is returned either way and
            ' decides whether btnOk_Click saves.
            If Not vRet Then
                MessageBox.Show(vMsg, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception

        End Try
        Return vRet
    End Function

    'Procedura di salvataggio delle impostazioni nelle variabili
    Private Sub SalvaConfigurazioneVariabili()
        Try
#Region "Generale"
            ' Checkboxes are stored as the integers 1 or 0. The MostraPreferenze* routines read
            ' them back with "= 1" or "= 0" tests.
            If chkShowTooltip.Checked Then
                AppPreferenze.showTooltip = 1
            Else
                AppPreferenze.showTooltip = 0
            End If

            If chkCreaCartellaDS.Checked Then
                AppPreferenze.creaCartellaDS = 1
            Else
                AppPreferenze.creaCartellaDS = 0
            End If

            ' Repeats the validation test. If it failed, incrOrdine keeps its previous value.
            If isNumeric(txtIncremento.Text) Then
                AppPreferenze.incrOrdine = Integer.Parse(txtIncremento.Text)
            End If
#End Region

#Region "Visualizzazione"
            ' A font equal to the default is stored as an empty testoFont. Any other font is
            ' stored as "Name, Size": for example, Arial at 10 points gives "Arial, 10".
            If ConfrontaFontConDefault(lFont) Then
                AppPreferenze.testoFont = ""
            Else
                AppPreferenze.testoFont = lFont.Name & ", " & lFont.Size.ToString
            End If
            ' Set on both branches, so FontName and FontSize in the registry describe the chosen
            ' font even when testoFont is empty.
            AppPreferenze.testoFontName = lFont.Name
            AppPreferenze.testoFontSize = lFont.Size

            If chkRidimensionaFinestre.Checked Then
                AppPreferenze.formAutoSize = 1
            Else
                AppPreferenze.formAutoSize = 0
            End If

            If chkDisabilitaAeroGlass.Checked Then
                AppPreferenze.disAeroGlass = 1
            Else
                AppPreferenze.disAeroGlass = 0
            End If

            If chkMostraAvvertimentoVersione.Checked Then
                AppPreferenze.msgNonLastVerModValutativo = 1
            Else
                AppPreferenze.msgNonLastVerModValutativo = 0
            End If

#End Region

#Region "BackUp"
            ' execBackup follows the checkbox. The other backup fields below are saved even when
            ' the checkbox is off and their controls are disabled.
            If chkEseguiBackup.Checked Then
                AppPreferenze.execBackup = 1
            Else
                AppPreferenze.execBackup = 0
            End If

            ' backupTipo is 1 when the once-a-day option is ticked and 0 otherwise.
            If chkEseguiBackupUnaVoltaAlGiorno.Checked Then
                AppPreferenze.backupTipo = 1
            Else
                AppPreferenze.backupTipo = 0
            End If

            ' The typed or browsed folder is passed through RimuoviBarraFinalePercorsi before it
            ' is stored.
            AppPreferenze.percorsoBackUp = RimuoviBarraFinalePercorsi(txtPercorsoBackup.Text)
#End Region

#Region "Stampa"
            If chkVisualizzaFileStampa.Checked Then
                AppPreferenze.showFileStampa = 1
            Else
                AppPreferenze.showFileStampa = 0
            End If

            ' Viewer choice for print files: 1 means the default program and 2 the program
            ' selected below. MostraPreferenzeStampa treats any value other than 1 as the selected
            ' program, so a save followed by a reload returns the same radio button.
            If rbtProgrammaPredefinito.Checked Then
                AppPreferenze.showFileStampaTipo = 1
            Else
                AppPreferenze.showFileStampaTipo = 2
            End If

            ' The program path is stored even while print-file display is off, so turning it back
            ' on keeps the earlier choice.
            AppPreferenze.showFileStampaProgramma = txtProgrammaSelezionato.Text
#End Region

#Region "Norme"
            ' The link flag is stored as 0 or 1. The application and parameter text below is kept
            ' verbatim whether or not the link is enabled.
            If chkCollegamentoNorme.Checked = False Then
                AppPreferenze.abilitaNorme = 0
            Else
                AppPreferenze.abilitaNorme = 1
            End If

            AppPreferenze.abilitaNormeApp = txtApplicazioneNorme.Text
            AppPreferenze.abilitaNormePar = txtParametriNorme.Text
#End Region

#Region "Programma Esterno"
            ' Same 0/1 flag and verbatim text handling as the Norme section.
            If chkProgrammaEsterno.Checked = False Then
                AppPreferenze.abilitaProgrammaEsterno = 0
            Else
                AppPreferenze.abilitaProgrammaEsterno = 1
            End If

            AppPreferenze.abilitaProgrammaEsternoApp = txtApplicazioneProgrammaEsterno.Text
            AppPreferenze.abilitaProgrammaEsternoPar = txtParametriProgrammaEsterno.Text
#End Region

#Region "Analisi dei Rischi"
            ' The four bytes are reused by both colour regions below.
            Dim vA, vR, vG, vB As Byte
            ' The default colour is stored as an empty string. Any other colour is stored as
            ' decimal "A,R,G,B": for example, opaque orange (255,255,165,0) becomes
            ' "255,255,165,0". On both branches the four components are also stored separately
            ' just below.
            If ConfrontaColoreConDefault(lColorAR) Then
                AppPreferenze.arColoreEtichette = ""
            Else
                With lColorAR
                    vA = .A
                    vR = .R
                    vG = .G
                    vB = .B
                    AppPreferenze.arColoreEtichette = vA.ToString & "," & vR.ToString & "," & vG.ToString & "," & vB.ToString
                End With

            End If

            AppPreferenze.arColoreEtichetteA = lColorAR.A
            AppPreferenze.arColoreEtichetteR = lColorAR.R
            AppPreferenze.arColoreEtichetteG = lColorAR.G
            AppPreferenze.arColoreEtichetteB = lColorAR.B

            ' Starts at 0, which covers rbtARNessunaAzione and the case where no radio button is
            ' checked. The next two lines map the other buttons to 1 and 2, the same mapping
            ' MostraPreferenzeAnalisiDeiRischi uses to restore them.
            AppPreferenze.arValutazioneAssistita = 0
            If rbtARRichiediUtente.Checked Then AppPreferenze.arValutazioneAssistita = 1
            If rbtARStatoValutato.Checked Then AppPreferenze.arValutazioneAssistita = 2
#End Region

#Region "Fascicolo Tecnico"
            ' Same encoding as the Analisi dei Rischi colour: empty for the default, otherwise
            ' "A,R,G,B", with the separate components always stored.
            If ConfrontaColoreConDefault(lColorFT) Then
                AppPreferenze.ftColoreEtichette = ""
            Else
                With lColorFT
                    vA = .A
                    vR = .R
                    vG = .G
                    vB = .B
                    AppPreferenze.ftColoreEtichette = vA.ToString & "," & vR.ToString & "," & vG.ToString & "," & vB.ToString
                End With
            End If

            AppPreferenze.ftColoreEtichetteA = lColorFT.A
            AppPreferenze.ftColoreEtichetteR = lColorFT.R
            AppPreferenze.ftColoreEtichetteG = lColorFT.G
            AppPreferenze.ftColoreEtichetteB = lColorFT.B
#End Region

#Region "Percorsi"
            ' The new paths go only into the lpath fields and then the registry, not into
            ' AppDefault, so the running session keeps the old paths. Any difference from
            ' AppDefault therefore takes effect only after a restart, which the flag reports. An
            ' untouched textbox still holds the AppDefault value put there by
            ' MostraPreferenzePercorsi.
            lpathModuliValutativi = RimuoviBarraFinalePercorsi(txtPercorsoModuliValutativi.Text)
            If lpathModuliValutativi <> AppDefault.pathModuliValutativi Then leModificheRichiedonoIlReboot = True

            lpathDocumentazione = RimuoviBarraFinalePercorsi(txtPercorsoDocumentazione.Text)
            If lpathDocumentazione <> AppDefault.pathDocumentazione Then leModificheRichiedonoIlReboot = True
#End Region

#Region "Immagini"
            ' Same 1/2 encoding as the print viewer: 1 is the default program and 2 the selected
            ' one.
            If rbtProgrammaPredefinitoImmagini.Checked Then
                AppPreferenze.showFileImmaginiTipo = 1
            Else
                AppPreferenze.showFileImmaginiTipo = 2
            End If

            AppPreferenze.showFileImmaginiProgramma = txtProgrammaSelezionatoImmagini.Text
#End Region

        Catch ex As Exception

        End Try
    End Sub

    'Procedura di salvataggio delle impostazioni sul registro di configurazione dell'utente
    Private Sub SalvaConfigurazioneRegistro()
        ' Writes each setting under its own value name via SetHKCUKey. The values come from
        ' AppPreferenze and the lpath fields, which SalvaConfigurazioneVariabili must already have
        ' filled.
        Try
            Dim lRegKeyName As String
            Dim lNoErrori As Boolean = True

            If lNoErrori Then
                lRegKeyName = "DirMod"
                ' DirMod and DirDoc receive the new paths even when they equal the current ones.
                ' Only the restart notice depends on whether they changed.
                SetHKCUKey(lRegKeyName, lpathModuliValutativi)
            End If

            If lNoErrori Then
                lRegKeyName = "DirDoc"
                SetHKCUKey(lRegKeyName, lpathDocumentazione)
            End If

            If lNoErrori Then
                lRegKeyName = "ExecBackup"
                SetHKCUKey(lRegKeyName, AppPreferenze.execBackup)
            End If

            If lNoErrori Then
                lRegKeyName = "BackupTipo"
                SetHKCUKey(lRegKeyName, AppPreferenze.backupTipo)
            End If

            If lNoErrori Then
                lRegKeyName = "BackupStorico"
                ' backupStorico has no control on this form, so its current value is written back
                ' unchanged.
                SetHKCUKey(lRegKeyName, AppPreferenze.backupStorico)
            End If

            If lNoErrori Then
                lRegKeyName = "PercorsoBackUp"
                SetHKCUKey(lRegKeyName, AppPreferenze.percorsoBackUp)
            End If

            If lNoErrori Then
                lRegKeyName = "ShowTooltip"
                SetHKCUKey(lRegKeyName, AppPreferenze.showTooltip)
            End If

            If lNoErrori Then
                lRegKeyName = "creaCartellaDS"
                SetHKCUKey(lRegKeyName, AppPreferenze.creaCartellaDS)
            End If

            If lNoErrori Then
                lRegKeyName = "IncrOrdine"
                SetHKCUKey(lRegKeyName, AppPreferenze.incrOrdine)
            End If


            If lNoErrori Then
                lRegKeyName = "testoFont"
                ' testoFont may be empty for the default font, while FontName and FontSize still
                ' receive the chosen font's values.
                SetHKCUKey(lRegKeyName, AppPreferenze.testoFont)
            End If

            If lNoErrori Then
                lRegKeyName = "FontName"
                SetHKCUKey(lRegKeyName, AppPreferenze.testoFontName)
            End If

            If lNoErrori Then
                lRegKeyName = "FontSize"
                SetHKCUKey(lRegKeyName, AppPreferenze.testoFontSize)
            End If

            If lNoErrori Then
                lRegKeyName = "FormAutoSize"
                SetHKCUKey(lRegKeyName, AppPreferenze.formAutoSize)
            End If

            If lNoErrori Then
                lRegKeyName = "disAeroGlass"
                SetHKCUKey(lRegKeyName, AppPreferenze.disAeroGlass)
            End If

            If lNoErrori Then
                lRegKeyName = "MsgNonLastVerModValutativo"
                SetHKCUKey(lRegKeyName, AppPreferenze.msgNonLastVerModValutativo)
            End If

            If lNoErrori Then
                lRegKeyName = "showFileStampa"
                SetHKCUKey(lRegKeyName, AppPreferenze.showFileStampa)
            End If

            If lNoErrori Then
                lRegKeyName = "showFileStampaTipo"
                SetHKCUKey(lRegKeyName, AppPreferenze.showFileStampaTipo)
            End If

            If lNoErrori Then
                lRegKeyName = "showFileStampaProgramma"
                SetHKCUKey(lRegKeyName, AppPreferenze.showFileStampaProgramma)
            End If


            If lNoErrori Then
                lRegKeyName = "abilitaNorme"
                SetHKCUKey(lRegKeyName, AppPreferenze.abilitaNorme)
            End If

            If lNoErrori Then
                lRegKeyName = "abilitaNormeApp"
                SetHKCUKey(lRegKeyName, AppPreferenze.abilitaNormeApp)
            End If

            If lNoErrori Then
                lRegKeyName = "abilitaNormePar"
                SetHKCUKey(lRegKeyName, AppPreferenze.abilitaNormePar)
            End If

            If lNoErrori Then
                lRegKeyName = "abilitaProgrammaEsterno"
                SetHKCUKey(lRegKeyName, AppPreferenze.abilitaProgrammaEsterno)
            End If

            If lNoErrori Then
                lRegKeyName = "abilitaProgrammaEsternoApp"
                SetHKCUKey(lRegKeyName, AppPreferenze.abilitaProgrammaEsternoApp)
            End If

            If lNoErrori Then
                lRegKeyName = "abilitaProgrammaEsternoPar"
                SetHKCUKey(lRegKeyName, AppPreferenze.abilitaProgrammaEsternoPar)
            End If

            If lNoErrori Then
                lRegKeyName = "arValutazioneAssistita"
                ' 0, 1 or 2, as chosen from the three Analisi dei Rischi radio buttons.
                SetHKCUKey(lRegKeyName, AppPreferenze.arValutazioneAssistita)
            End If


            If lNoErrori Then
                lRegKeyName = "arColoreEtichette"
                ' An empty string here marks the default colour. The four separate component
                ' values follow.
                SetHKCUKey(lRegKeyName, AppPreferenze.arColoreEtichette)
            End If


            If lNoErrori Then
                lRegKeyName = "arColoreEtichetteA"
                SetHKCUKey(lRegKeyName, AppPreferenze.arColoreEtichetteA)
            End If

            If lNoErrori Then
                lRegKeyName = "arColoreEtichetteR"
                SetHKCUKey(lRegKeyName, AppPreferenze.arColoreEtichetteR)
            End If

            If lNoErrori Then
                lRegKeyName = "arColoreEtichetteG"
                SetHKCUKey(lRegKeyName, AppPreferenze.arColoreEtichetteG)
            End If

            If lNoErrori Then
                lRegKeyName = "arColoreEtichetteB"
                SetHKCUKey(lRegKeyName, AppPreferenze.arColoreEtichetteB)
            End If

            If lNoErrori Then
                lRegKeyName = "ftColoreEtichette"
                ' Same layout as the Analisi dei Rischi colour: a combined string that is empty
                ' for the default, then the A, R, G and B components.
                SetHKCUKey(lRegKeyName, AppPreferenze.ftColoreEtichette)
            End If

            If lNoErrori Then
                lRegKeyName = "ftColoreEtichetteA"
                SetHKCUKey(lRegKeyName, AppPreferenze.ftColoreEtichetteA)
            End If

            If lNoErrori Then
                lRegKeyName = "ftColoreEtichetteR"
                SetHKCUKey(lRegKeyName, AppPreferenze.ftColoreEtichetteR)
            End If

            If lNoErrori Then
                lRegKeyName = "ftColoreEtichetteG"
                SetHKCUKey(lRegKeyName, AppPreferenze.ftColoreEtichetteG)
            End If

            If lNoErrori Then
                lRegKeyName = "ftColoreEtichetteB"
                SetHKCUKey(lRegKeyName, AppPreferenze.ftColoreEtichetteB)
            End If

            If lNoErrori Then
                lRegKeyName = "showFileImmaginiTipo"
                ' Stored as 1 or 2, with the viewer program path written next.
                SetHKCUKey(lRegKeyName, AppPreferenze.showFileImmaginiTipo)
            End If

            If lNoErrori Then
                lRegKeyName = "showFileImmaginiProgramma"
                SetHKCUKey(lRegKeyName, AppPreferenze.showFileImmaginiProgramma)
            End If



        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then calls CancellaPreferenzeUtente and closes the form.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Try

            Dim btn As MessageBoxButtons
            Dim res As DialogResult
            btn = MessageBoxButtons.YesNo
            ' The default button is Button2 (No), so pressing Enter does not clear the
            ' preferences.
            res = MessageBox.Show(Me, "Attenzione, questa operazione sostituirà tutti i dati inseriti in precedenza con i valori di default. Alcune modifiche verranno applicate solo al prossimo avvio dell'applicazione, procedere con l'operazione?", AppPreImpostazioni.nomeApplicazioneVisualizzazione, btn, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If res = DialogResult.Yes Then

                ' The form then closes without running the save routines, so the values shown in
                ' the controls are not written back afterwards.
                CancellaPreferenzeUtente()
                Me.Close()
            End If

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Pulsanti nella pagina Generale"
    ''' <summary>
    ''' Registers the vf5 extension with Windows so that opening such a file launches this
    ''' executable.
    ''' </summary>
    Private Sub btnCreaAssociazioneVF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreaAssociazioneVF4.Click

        Try
            Dim fa As New FileAssociation
            Dim vMsg As String


            ' btnRimuoviAssociazioneVF4_Click builds the same descriptor values, so both buttons
            ' refer to the same registration.
            fa.Extension = "vf5"
            fa.ContentType = "application/dsvaresfast5"
            fa.FullName = "Documento di DsBranotixFast 5"
            fa.ProperName = "vf5 File"
            ' The icon is set only when vf.dll exists in the application folder; otherwise it is
            ' left unset.
            If IO.File.Exists(AppDefault.pathApp & "\vf.dll") Then
                fa.IconPath = AppDefault.pathApp & "\vf.dll"
                fa.IconIndex = 0
            End If
            ' The executable path and %1 are each wrapped in quotes, so paths containing spaces
            ' reach the program as single arguments. The shell replaces %1 with the path of the
            ' file being opened.
            Dim cmdLine As String = """" & System.Reflection.Assembly.GetExecutingAssembly.Location & """"
            fa.AddCommand("open", cmdLine & " ""%1""")
            ' Success is reported only if Create returns without throwing. Any exception leads to
            ' the generic failure message below, without the exception's details.
            fa.Create()

            vMsg = "Creazione associazione file vf5 completata"
            MessageBox.Show(vMsg, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            Dim vMsg As String
            vMsg = "Creazione associazione file vf5 non riuscita"

            MessageBox.Show(vMsg, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>
    ''' Removes the vf5 registration. The descriptor is filled exactly as in the create handler
    ''' before Remove is called.
    ''' </summary>
    Private Sub btnRimuoviAssociazioneVF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRimuoviAssociazioneVF4.Click
        Try
            Dim fa As New FileAssociation
            Dim vMsg As String


            fa.Extension = "vf5"
            fa.ContentType = "application/dsvaresfast5"
            fa.FullName = "Documento di DsBranotixFast 5"
            fa.ProperName = "vf5 File"
            If IO.File.Exists(AppDefault.pathApp & "\vf.dll") Then
                fa.IconPath = AppDefault.pathApp & "\vf.dll"
                fa.IconIndex = 0
            End If
            Dim cmdLine As String = """" & System.Reflection.Assembly.GetExecutingAssembly.Location & """"
            fa.AddCommand("open", cmdLine & " ""%1""")
            ' If Remove throws, the catch block reports failure instead of completion.
            fa.Remove()

            vMsg = "Rimozione associazione file vf5 completata"
            MessageBox.Show(vMsg, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            Dim vMsg As String
            vMsg = "Rimozione associazione file vf5 non riuscita"

            MessageBox.Show(vMsg, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region

#Region "Pulsanti nella pagina Visualizzazione"
    ''' <summary>
    ''' Lets the user pick a new working font with colour, effects, apply and help hidden.
    ''' </summary>
    Private Sub btnSfogliaFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaFont.Click
        Try
            FontDialog.ShowColor = False
            FontDialog.ShowApply = False
            FontDialog.ShowEffects = False
            FontDialog.ShowHelp = False
            ' The dialog opens on the working font rather than the stored one, so repeated
            ' browsing starts from the last choice.
            FontDialog.Font = lFont
            ' Any result other than Cancel accepts the dialog's font and refreshes its display.
            If FontDialog.ShowDialog <> DialogResult.Cancel Then
                lFont = FontDialog.Font
                MostraFont()
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub btnFontDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFontDefault.Click
        Try
            ' Only the working copy is reset to AppDefault's name and size. It is stored when OK
            ' is pressed.
            lFont = New Font(AppDefault.fontName, AppDefault.fontSize)
            MostraFont()
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Pulsanti nella pagina Backup"
    Private Sub btnDefaultPercorsoBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefaultPercorsoBackup.Click

        Try
            ' The default backup folder is the current user's local application data folder with
            ' "\VFBackup" appended. Only the textbox changes here.
            txtPercorsoBackup.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\VFBackup"

        Catch ex As Exception

        End Try


    End Sub

    Private Sub btnSfogliaPercorsoBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaPercorsoBackup.Click
        Try
            ' The shared FolderBrowserDialog is used without a new-folder button. Cancel leaves
            ' the textbox unchanged.
            FolderBrowserDialog.ShowNewFolderButton = False
            If FolderBrowserDialog.ShowDialog() = DialogResult.OK Then
                txtPercorsoBackup.Text = FolderBrowserDialog.SelectedPath

            End If

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Pulsanti nella pagina Stampa"
    ''' <summary>
    ''' Lets the user pick the program used to show print files.
    ''' </summary>
    Private Sub btnSfogliaProgrammaSelezionato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaProgrammaSelezionato.Click
        Try
            OpenFileDialog.ShowHelp = False
            OpenFileDialog.ShowReadOnly = False

            OpenFileDialog.Filter = "Files Exe (*.exe)|*.exe|Tutti i files (*.*)|*.*"
            OpenFileDialog.FilterIndex = 0
            OpenFileDialog.RestoreDirectory = True
            ' These flags make the dialog reject names of files that do not exist. The textbox
            ' itself can still be typed into freely.
            OpenFileDialog.CheckFileExists = True
            OpenFileDialog.CheckPathExists = True
            If OpenFileDialog.ShowDialog() <> DialogResult.Cancel Then
                txtProgrammaSelezionato.Text = OpenFileDialog.FileName
            End If

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Pulsanti nella pagina Norme"
    ''' <summary>
    ''' Same browse setup as the print program, filling the Norme application path.
    ''' </summary>
    Private Sub btnSfogliaApplicazioneNorme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaApplicazioneNorme.Click
        Try
            OpenFileDialog.ShowHelp = False
            OpenFileDialog.ShowReadOnly = False

            OpenFileDialog.Filter = "Files Exe (*.exe)|*.exe|Tutti i files (*.*)|*.*"
            OpenFileDialog.FilterIndex = 0
            OpenFileDialog.RestoreDirectory = True
            OpenFileDialog.CheckFileExists = True
            OpenFileDialog.CheckPathExists = True

            If OpenFileDialog.ShowDialog() <> DialogResult.Cancel Then
                txtApplicazioneNorme.Text = OpenFileDialog.FileName
            End If

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Pulsanti nella pagina Programma Esterno"
    ''' <summary>
    ''' Same browse setup, but the filter lists pdf files first while the other browse buttons list
    ''' exe files first.
    ''' </summary>
    Private Sub btnSfogliaApplicazioneProgrammaEsterno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaApplicazioneProgrammaEsterno.Click
        Try
            OpenFileDialog.ShowHelp = False
            OpenFileDialog.ShowReadOnly = False

            OpenFileDialog.Filter = "Files pdf (*.pdf)|*.pdf|Tutti i files (*.*)|*.*"
            OpenFileDialog.FilterIndex = 0
            OpenFileDialog.RestoreDirectory = True
            OpenFileDialog.CheckFileExists = True
            OpenFileDialog.CheckPathExists = True

            If OpenFileDialog.ShowDialog() <> DialogResult.Cancel Then
                txtApplicazioneProgrammaEsterno.Text = OpenFileDialog.FileName
            End If

        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region "Pulsanti nella pagina Percorsi"
    Private Sub btnSfogliaPercorsoModuliValutativi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaPercorsoModuliValutativi.Click
        Try
            ' The shared FolderBrowserDialog is reset here because other buttons also use it.
            ' Cancel leaves the path unchanged.
            FolderBrowserDialog.ShowNewFolderButton = False
            If FolderBrowserDialog.ShowDialog() = DialogResult.OK Then
                txtPercorsoModuliValutativi.Text = FolderBrowserDialog.SelectedPath

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDefaultPercorsoModuliValutativi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefaultPercorsoModuliValutativi.Click
        Try
            ' The default module folder is the application folder plus "\DirMod". Saving a value
            ' different from the path currently in use raises the restart notice.
            txtPercorsoModuliValutativi.Text = AppDefault.pathApp & "\DirMod"

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSfogliaPercorsoDocumentazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaPercorsoDocumentazione.Click
        Try
            FolderBrowserDialog.ShowNewFolderButton = False
            If FolderBrowserDialog.ShowDialog() = DialogResult.OK Then
                txtPercorsoDocumentazione.Text = FolderBrowserDialog.SelectedPath

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDefaultPercorsoDocumentazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefaultPercorsoDocumentazione.Click
        Try
            ' The default documentation folder is the application folder plus "\DirDoc", handled
            ' like the module path.
            txtPercorsoDocumentazione.Text = AppDefault.pathApp & "\DirDoc"

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Pagina Visualizzazione"
    ''' <summary>
    ''' The text shows the chosen name and size, but the textbox itself uses the chosen family at
    ''' AppDefault.fontSize. That keeps a large chosen size from enlarging the field. Each call
    ''' creates a new Font object.
    ''' </summary>
    Private Sub MostraFont()
        Try
            txtFont.Text = lFont.Name.ToString & ", " & lFont.Size.ToString
            Dim m As New Font(lFont.Name, AppDefault.fontSize)
            txtFont.Font = m
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Pagina Analisi dei rischi"
    ''' <summary>
    ''' Shows the working colour as the button's background. The button is the only preview of
    ''' lColorAR.
    ''' </summary>
    Private Sub MostraColoreAR()
        Try
            btnColoreAr.BackColor = lColorAR
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSfogliaColoreAr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaColoreAr.Click
        Try
            ColorDialog.ShowHelp = False
            ColorDialog.Color = lColorAR
            ' Any result other than Cancel replaces the working colour and refreshes the preview.
            If ColorDialog.ShowDialog <> DialogResult.Cancel Then

                lColorAR = ColorDialog.Color
                MostraColoreAR()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnArColoreEDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArColoreEDefault.Click
        Try
            Dim s As Color
            ' Built from AppDefault's four components. The Fascicolo Tecnico default button uses
            ' the same four values.
            s = Color.FromArgb(AppDefault.AColore, AppDefault.RColore, AppDefault.GColore, AppDefault.BColore)
            lColorAR = s
            MostraColoreAR()

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Pagina Fascicolo Tecnico"
    Private Sub MostraColoreFT()
        Try
            btnColoreFt.BackColor = lColorFT
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSfogliaColoreFt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSfogliaColoreFt.Click
        Try
            ColorDialog.ShowHelp = False
            ColorDialog.Color = lColorFT
            ' Same handling as the Analisi dei Rischi colour, applied to lColorFT.
            If ColorDialog.ShowDialog <> DialogResult.Cancel Then
                lColorFT = ColorDialog.Color
                MostraColoreFT()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnFtColoreEDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFtColoreEDefault.Click
        Try
            Dim s As Color
            s = Color.FromArgb(AppDefault.AColore, AppDefault.RColore, AppDefault.GColore, AppDefault.BColore)
            lColorFT = s
            MostraColoreFT()

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Pagina dei Percorsi"
    ''' <summary>
    ''' Fills every page in turn. The font and colour pages read the working copies, so this must
    ''' run after InizializzaOggettiLocaliPreferenze.
    ''' </summary>
    Private Sub VisualizzaPreferenze()
        Try
            MostraPreferenzeGenerale()
            MostraPreferenzeVisualizzazione()
            MostraPreferenzeBackup()
            MostraPreferenzeStampa()
            MostraPreferenzeNorme()
            MostraPreferenzeProgrammaEsterno()
            MostraPreferenzeAnalisiDeiRischi()
            MostraPreferenzeFascicoloTecnico()
            MostraPreferenzePercorsi()
            MostraPreferenzeImmagini()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub MostraPreferenzeGenerale()
        Try
            ' Integer flags are turned back into checkbox states here; the save routine writes
            ' them as 1 or 0.
            If AppPreferenze.showTooltip = 1 Then
                chkShowTooltip.Checked = True
            Else
                chkShowTooltip.Checked = False
            End If

            If AppPreferenze.creaCartellaDS = 1 Then
                chkCreaCartellaDS.Checked = True
            Else
                chkCreaCartellaDS.Checked = False
            End If

            txtIncremento.Text = AppPreferenze.incrOrdine.ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MostraPreferenzeVisualizzazione()
        Try
            MostraFont()

            If AppPreferenze.formAutoSize = 1 Then
                chkRidimensionaFinestre.Checked = True
            Else
                chkRidimensionaFinestre.Checked = False
            End If

            If AppPreferenze.disAeroGlass = 1 Then
                chkDisabilitaAeroGlass.Checked = True
            Else
                chkDisabilitaAeroGlass.Checked = False
            End If

            If AppPreferenze.msgNonLastVerModValutativo = 1 Then
                chkMostraAvvertimentoVersione.Checked = True
            Else
                chkMostraAvvertimentoVersione.Checked = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MostraPreferenzeBackup()
        Try
            If AppPreferenze.execBackup = 1 Then
                chkEseguiBackup.Checked = True
            Else
                chkEseguiBackup.Checked = False
            End If
            ' Called directly because CheckedChanged fires only when the value actually changes.
            ' If the stored value equals the checkbox's current state, the dependent controls
            ' would otherwise keep their designer state.
            chkEseguiBackup_CheckedChanged_Ext()

            If AppPreferenze.backupTipo = 1 Then
                chkEseguiBackupUnaVoltaAlGiorno.Checked = True
            Else
                chkEseguiBackupUnaVoltaAlGiorno.Checked = False
            End If

            ' The path is shown whether or not backups are enabled. The _Ext call above has
            ' already set whether it can be edited.
            txtPercorsoBackup.Text = AppPreferenze.percorsoBackUp

        Catch ex As Exception

        End Try
    End Sub

    Private Sub MostraPreferenzeStampa()
        Try
            If AppPreferenze.showFileStampa = 0 Then
                chkVisualizzaFileStampa.Checked = False
            Else
                chkVisualizzaFileStampa.Checked = True
            End If
            ' Same reason as for backups: this applies the enabled state even when setting Checked
            ' raised no event.
            chkVisualizzaFileStampa_CheckedChanged_Ext()

            ' A value of 1 selects the default program; any other value selects the chosen
            ' program.
            If AppPreferenze.showFileStampaTipo = 1 Then
                rbtProgrammaPredefinito.Checked = True
                rbtProgrammaSelezionato.Checked = False
            Else
                rbtProgrammaPredefinito.Checked = False
                rbtProgrammaSelezionato.Checked = True
            End If

            txtProgrammaSelezionato.Text = AppPreferenze.showFileStampaProgramma

        Catch ex As Exception

        End Try
    End Sub

    Private Sub MostraPreferenzeImmagini()
        Try

            If AppPreferenze.showFileImmaginiTipo = 1 Then
                rbtProgrammaPredefinitoImmagini.Checked = True
                rbtProgrammaSelezionatoImmagini.Checked = False
            Else
                rbtProgrammaPredefinitoImmagini.Checked = False
                rbtProgrammaSelezionatoImmagini.Checked = True
            End If

            txtProgrammaSelezionatoImmagini.Text = AppPreferenze.showFileImmaginiProgramma

        Catch ex As Exception

        End Try
    End Sub

    Private Sub MostraPreferenzeNorme()
        Try
            If AppPreferenze.abilitaNorme = 0 Then
                chkCollegamentoNorme.Checked = False
            Else
                chkCollegamentoNorme.Checked = True
            End If
            ' Applies the enabled state of the application and parameter controls regardless of
            ' whether CheckedChanged fired.
            chkCollegamentoNorme_CheckedChanged_Ext()

            txtApplicazioneNorme.Text = AppPreferenze.abilitaNormeApp
            txtParametriNorme.Text = AppPreferenze.abilitaNormePar
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MostraPreferenzeProgrammaEsterno()
        Try
            If AppPreferenze.abilitaProgrammaEsterno = 0 Then
                chkProgrammaEsterno.Checked = False
            Else
                chkProgrammaEsterno.Checked = True
            End If
            ' Same explicit call for the Programma Esterno controls.
            chkProgrammaEsterno_CheckedChanged_Ext()

            txtApplicazioneProgrammaEsterno.Text = AppPreferenze.abilitaProgrammaEsternoApp
            txtParametriProgrammaEsterno.Text = AppPreferenze.abilitaProgrammaEsternoPar
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MostraPreferenzeAnalisiDeiRischi()
        Try
            MostraColoreAR()

            ' Starts from "no action" and switches only for stored values 1 or 2. Any other value
            ' leaves rbtARNessunaAzione checked, which saves back as 0.
            rbtARNessunaAzione.Checked = True
            rbtARRichiediUtente.Checked = False
            rbtARStatoValutato.Checked = False
            If AppPreferenze.arValutazioneAssistita = 1 Then
                rbtARNessunaAzione.Checked = False
                rbtARRichiediUtente.Checked = True
                rbtARStatoValutato.Checked = False
            End If

            If AppPreferenze.arValutazioneAssistita = 2 Then
                rbtARNessunaAzione.Checked = False
                rbtARRichiediUtente.Checked = False
                rbtARStatoValutato.Checked = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MostraPreferenzeFascicoloTecnico()
        Try
            MostraColoreFT()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MostraPreferenzePercorsi()
        Try

            ' The paths shown come from AppDefault, the values currently in use, rather than from
            ' AppPreferenze. Saving compares the textboxes against these same values to decide
            ' whether a restart is needed.
            txtPercorsoModuliValutativi.Text = AppDefault.pathModuliValutativi
            txtPercorsoDocumentazione.Text = AppDefault.pathDocumentazione
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Variabili locali Preferenze Form"
    Private Sub InizializzaOggettiLocaliPreferenze()
        Try
            ' The font and both colours are built once from the stored preferences. Later edits
            ' change only these copies until OK.
            lFont = CreaFontdaPreferenze()

            lColorAR = CreaColoredaPreferenzeAR()
            lColorFT = CreaColoredaPreferenzeFT()
        Catch ex As Exception

        End Try
    End Sub
#End Region

    Private Sub FrmPreferenze_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The working copies must exist before VisualizzaPreferenze, because MostraFont and
            ' the colour previews read them.
            Call InizializzaOggettiLocaliPreferenze()
            Call VisualizzaPreferenze()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkEseguiBackup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEseguiBackup.CheckedChanged
        ' Delegates to the _Ext routine so that the load code can apply the same enabling rule
        ' without needing an event.
        Call chkEseguiBackup_CheckedChanged_Ext()
    End Sub

    Private Sub chkEseguiBackup_CheckedChanged_Ext()
        Try
            ' The path controls and the once-a-day option are editable only while backups are on.
            ' Their values remain when disabled and are still saved.
            If chkEseguiBackup.Checked Then
                txtPercorsoBackup.Enabled = True
                btnDefaultPercorsoBackup.Enabled = True
                btnSfogliaPercorsoBackup.Enabled = True
                chkEseguiBackupUnaVoltaAlGiorno.Enabled = True
                lblPercorsoBackup.Enabled = True
            Else
                txtPercorsoBackup.Enabled = False
                btnDefaultPercorsoBackup.Enabled = False
                btnSfogliaPercorsoBackup.Enabled = False
                chkEseguiBackupUnaVoltaAlGiorno.Enabled = False
                lblPercorsoBackup.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkVisualizzaFileStampa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVisualizzaFileStampa.CheckedChanged
        Call chkVisualizzaFileStampa_CheckedChanged_Ext()
    End Sub

    Private Sub chkVisualizzaFileStampa_CheckedChanged_Ext()
        Try
            ' The viewer radio buttons and the program path are editable only while print-file
            ' display is ticked.
            If chkVisualizzaFileStampa.Checked Then
                rbtProgrammaPredefinito.Enabled = True
                rbtProgrammaSelezionato.Enabled = True
                txtProgrammaSelezionato.Enabled = True
                btnSfogliaProgrammaSelezionato.Enabled = True
            Else
                rbtProgrammaPredefinito.Enabled = False
                rbtProgrammaSelezionato.Enabled = False
                txtProgrammaSelezionato.Enabled = False
                btnSfogliaProgrammaSelezionato.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub chkCollegamentoNorme_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCollegamentoNorme.CheckedChanged
        Call chkCollegamentoNorme_CheckedChanged_Ext()
    End Sub

    Private Sub chkProgrammaEsterno_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProgrammaEsterno.CheckedChanged
        Call chkProgrammaEsterno_CheckedChanged_Ext()
    End Sub

    Private Sub chkCollegamentoNorme_CheckedChanged_Ext()
        Try
            ' The Norme application and parameter fields and their labels follow the link
            ' checkbox.
            If chkCollegamentoNorme.Checked Then
                txtApplicazioneNorme.Enabled = True
                btnSfogliaApplicazioneNorme.Enabled = True
                txtParametriNorme.Enabled = True
                lblApplicazione.Enabled = True
                lblParametri.Enabled = True
            Else
                txtApplicazioneNorme.Enabled = False
                btnSfogliaApplicazioneNorme.Enabled = False
                txtParametriNorme.Enabled = False
                lblApplicazione.Enabled = False
                lblParametri.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkProgrammaEsterno_CheckedChanged_Ext()
        Try
            ' The Programma Esterno fields and labels follow their checkbox, as in the Norme
            ' section.
            If chkProgrammaEsterno.Checked Then
                txtApplicazioneProgrammaEsterno.Enabled = True
                btnSfogliaApplicazioneProgrammaEsterno.Enabled = True
                txtParametriProgrammaEsterno.Enabled = True
                lblApplicazioneProgrammaEsterno.Enabled = True
                lblParametriProgrammaEsterno.Enabled = True
            Else
                txtApplicazioneProgrammaEsterno.Enabled = False
                btnSfogliaApplicazioneProgrammaEsterno.Enabled = False
                txtParametriProgrammaEsterno.Enabled = False
                lblApplicazioneProgrammaEsterno.Enabled = False
                lblParametriProgrammaEsterno.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Picks the program used for images, with the same dialog settings as the print program.
    ''' </summary>
    Private Sub btnSfogliaProgrammaSelezionatoImmagini_Click(sender As Object, e As EventArgs) Handles btnSfogliaProgrammaSelezionatoImmagini.Click
        Try
            OpenFileDialog.ShowHelp = False
            OpenFileDialog.ShowReadOnly = False

            OpenFileDialog.Filter = "Files Exe (*.exe)|*.exe|Tutti i files (*.*)|*.*"
            OpenFileDialog.FilterIndex = 0
            OpenFileDialog.RestoreDirectory = True
            OpenFileDialog.CheckFileExists = True
            OpenFileDialog.CheckPathExists = True
            If OpenFileDialog.ShowDialog() <> DialogResult.Cancel Then
                txtProgrammaSelezionatoImmagini.Text = OpenFileDialog.FileName
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnEliminaElencoDocumentiRecenti_Click(sender As Object, e As EventArgs) Handles btnEliminaElencoDocumentiRecenti.Click
        Try

            Dim btn As MessageBoxButtons
            Dim res As DialogResult
            btn = MessageBoxButtons.YesNo
            ' The default button is No. On Yes, EliminaDocumentiRecentiRegistro runs immediately
            ' rather than on OK, so Annulla does not undo it.
            res = MessageBox.Show(Me, "Eliminare l'elenco dei Documenti Recenti?", AppPreImpostazioni.nomeApplicazioneVisualizzazione, btn, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If res = DialogResult.Yes Then

                EliminaDocumentiRecentiRegistro()
            End If

        Catch ex As Exception

        End Try
    End Sub


End Class
