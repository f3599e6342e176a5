' Menu commands of the main form and the tree's selection handler. Most Mostra methods open a
' modal dialog. Several first reload tables of dlSalvataggio.dsSalvataggio through a Carica
' method, so the dialog opens on rows just read from the store. AppStato fields are the shared
' state: they are set before a dialog is created and, for file links, read back after it closes.
' The tree handler splits the selected node's Tag into ElementoSelezionato fields and then calls
' ControllerVisualizzazione, so the fields must be set before that call.
Imports System.Data.SqlClient

Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinDataSource
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win
Imports Infragistics.Shared

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Menu"
    ''' <summary>
    ''' This method and the next three open their dialog without reloading any table first, unlike
    ''' the Mostra methods from MostraCopertina on.
    ''' </summary>
    Private Sub MostraDistibuzioneDocumento()
        Dim objForm As New FrmDistribuzioneDocumento

        objForm.ShowDialog()
    End Sub
    Private Sub MostraConvertiDocumento()
        Dim objForm As New FrmConvertiDocumento

        objForm.ShowDialog()
    End Sub
    Private Sub MostraImportaVersionePrecedente()
        Dim objForm As New FrmImportaVersionePrecedente

        objForm.ShowDialog()
    End Sub
    Private Sub MostraRegistrazione()
        Dim objForm As New FrmRegistrazione

        objForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' This is the only Mostra method here that opens no dialog when loading fails, besides
    ''' MostraQuadroNormativo. AppStato.copertina is set before the dialog is created, so it
    ''' reflects the table as just reloaded.
    ''' </summary>
    Private Sub MostraCopertina()
        Dim objRowCopertine As XSalvataggio.CopertineRow

        If Not CaricaDatiCopertine() Then Exit Sub
        ' A typed-dataset FindBy lookup returns Nothing when no row has that key. For example, if
        ' the store holds no row with copCodice "copertina", AppStato.copertina becomes the empty
        ' string.
        objRowCopertine = dlSalvataggio.dsSalvataggio.Copertine.FindBycopCodice("copertina")
        If objRowCopertine IsNot Nothing Then
            AppStato.copertina = "copertina"
        Else
            AppStato.copertina = ""
        End If
        Dim objForm As New FrmEditCopertina
        objForm.ShowDialog()
    End Sub
    Private Sub MostraIntestazione()
        Dim objRowIntestazione As XSalvataggio.IntestazioniRow

        ' The load result is not checked here, since CaricaDatiIntestazioni swallows errors. After
        ' a failed Fill the table may be empty, the lookup finds nothing, and the dialog still
        ' opens with AppStato.intestazione empty.
        CaricaDatiIntestazioni()
        objRowIntestazione = dlSalvataggio.dsSalvataggio.Intestazioni.FindByintCodice("intestazione")
        If objRowIntestazione IsNot Nothing Then
            AppStato.intestazione = "intestazione"
        Else
            AppStato.intestazione = ""
        End If
        Dim objForm As New FrmEditIntestazione
        objForm.ShowDialog()
    End Sub
    Private Sub MostraTabellaRevisioni()
        ' The reload must come before the dialog is created, so the dialog sees current rows. A
        ' failed Fill is silent and the dialog opens on whatever the table then holds.
        CaricaDatiTabellaRevisioni()
        Dim objForm As New FrmTabellaRevisioni
        objForm.ShowDialog()
    End Sub
    Private Sub MostraQuadroNormativo()
        ' Any failure across the three legal tables stops here, after the error message from
        ' CaricaDatiQuadroNormativo.
        If Not CaricaDatiQuadroNormativo() Then Exit Sub
        Dim objForm As New FrmQuadroNormativo
        objForm.ShowDialog()
    End Sub
    Private Sub MostraDocumentiAllegati()
        CaricaDatiDocumentiAllegati()
        Dim objForm As New FrmDocumentiAllegati
        objForm.ShowDialog()
    End Sub
    Private Sub MostraToDoList()
        CaricaDatiToDoList()
        Dim objForm As New FrmToDo
        objForm.ShowDialog()
    End Sub
    Private Sub MostraNoteDocumento()
        ' The table reloaded for the notes dialog is Variabili, as CaricaDatiNoteDocumento shows.
        CaricaDatiNoteDocumento()
        Dim objForm As New FrmNoteDocumento
        objForm.ShowDialog()
    End Sub
    Private Sub MostraInformazioniDocumento()
        Dim objForm As New FrmInformazioniDocumento

        objForm.ShowDialog()
    End Sub
    Private Sub MostraProprietaDocumento()
        Dim objForm As New FrmProprietaDocumento

        objForm.ShowDialog()
    End Sub
    Private Sub MostraInformazioniDsBranotixFast()
        Dim objForm As New FrmInformazioniDSVeF

        objForm.ShowDialog()
    End Sub
    Private Sub MostraCollegamentiFiles()
        ' Both fields are cleared before the dialog opens, so values left from an earlier call
        ' cannot trigger a move after this one.
        AppStato.elementoSelezionatoCollegamentiFiles = ""
        AppStato.tipoSelezionatoCollegamentiFiles = ""

        Dim objForm As New FrmCollegamentiFiles
        objForm.ShowDialog()

        ' ShowDialog blocks until the dialog closes, so this test sees what was set while it was
        ' open. Only the type is tested. The element is passed as it stands, even if still empty.
        If AppStato.tipoSelezionatoCollegamentiFiles <> "" Then
            EffettuaMovimentoCollegamentiFiles(AppStato.elementoSelezionatoCollegamentiFiles, AppStato.tipoSelezionatoCollegamentiFiles)
        End If
    End Sub
    ''' <summary>
    ''' Clear before Fill keeps the table an exact copy of the store rather than old rows plus new
    ''' ones. If Fill fails, the error is shown and False returned, so the caller opens no dialog.
    ''' The other Carica methods swallow errors: the table is left cleared or partly filled and
    ''' the caller carries on.
    ''' </summary>
    Private Function CaricaDatiCopertine() As Boolean
        Try
            dlSalvataggio.dsSalvataggio.Copertine.Clear()

            dlSalvataggio.daCopertine.Fill(dlSalvataggio.dsSalvataggio.Copertine)
        Catch ex As Exception
            MessageBox.Show(ex.Message, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Same Clear-then-Fill pattern as CaricaDatiCopertine, but on failure the caller gets no
    ''' signal and no message.
    ''' </summary>
    Private Sub CaricaDatiIntestazioni()
        Try
            dlSalvataggio.dsSalvataggio.Intestazioni.Clear()

            dlSalvataggio.daIntestazioni.Fill(dlSalvataggio.dsSalvataggio.Intestazioni)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CaricaDatiTabellaRevisioni()
        Try
            dlSalvataggio.dsSalvataggio.Revisioni.Clear()

            dlSalvataggio.daRevisioni.Fill(dlSalvataggio.dsSalvataggio.Revisioni)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' All three tables share one Try. A failure on Norme skips Direttive and Disposizioni, which
    ''' keep their previous contents; the error is shown and False returned.
    ''' </summary>
    Private Function CaricaDatiQuadroNormativo() As Boolean
        Try
            dlSalvataggio.dsSalvataggio.Norme.Clear()

            dlSalvataggio.daNorme.Fill(dlSalvataggio.dsSalvataggio.Norme)

            dlSalvataggio.dsSalvataggio.Direttive.Clear()

            dlSalvataggio.daDirettive.Fill(dlSalvataggio.dsSalvataggio.Direttive)

            dlSalvataggio.dsSalvataggio.Disposizioni.Clear()

            dlSalvataggio.daDisposizioni.Fill(dlSalvataggio.dsSalvataggio.Disposizioni)
        Catch ex As Exception
            MessageBox.Show(ex.Message, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function
    Private Sub CaricaDatiDocumentiAllegati()
        Try
            dlSalvataggio.dsSalvataggio.DocumentiAllegati.Clear()

            dlSalvataggio.daDocumentiAllegati.Fill(dlSalvataggio.dsSalvataggio.DocumentiAllegati)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CaricaDatiToDoList()
        Try
            dlSalvataggio.dsSalvataggio.ToDo.Clear()

            dlSalvataggio.daToDo.Fill(dlSalvataggio.dsSalvataggio.ToDo)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This method and the four after it follow the same pattern for the zone, model, risk,
    ''' operation and life-phase tables, and for the pictogram table. Each swallows its errors, so a
    ''' failed Fill can leave its table empty.
    ''' </summary>
    Private Sub CaricaGestioneZone()
        Try
            dlSalvataggio.dsSalvataggio.GestioneZone.Clear()

            dlSalvataggio.daGestioneZone.Fill(dlSalvataggio.dsSalvataggio.GestioneZone)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CaricaModelli()
        Try
            dlSalvataggio.dsSalvataggio.Modelli.Clear()

            dlSalvataggio.daModelli.Fill(dlSalvataggio.dsSalvataggio.Modelli)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CaricaMisRischio()
        Try
            dlSalvataggio.dsSalvataggio.MisRischio.Clear()

            dlSalvataggio.daMisRischio.Fill(dlSalvataggio.dsSalvataggio.MisRischio)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CaricaOperazioni()
        Try
            dlSalvataggio.dsSalvataggio.Operazioni.Clear()

            dlSalvataggio.daOperazioni.Fill(dlSalvataggio.dsSalvataggio.Operazioni)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CaricaFasiVita()
        Try
            dlSalvataggio.dsSalvataggio.FasiVita.Clear()

            dlSalvataggio.daFasiVita.Fill(dlSalvataggio.dsSalvataggio.FasiVita)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CaricaPittogrammi()
        Try
            dlSalvataggio.dsSalvataggio.Pittogrammi.Clear()

            dlSalvataggio.daPittogrammi.Fill(dlSalvataggio.dsSalvataggio.Pittogrammi)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills Variabili, the table MostraNoteDocumento relies on.
    ''' </summary>
    Private Sub CaricaDatiNoteDocumento()
        Try
            dlSalvataggio.dsSalvataggio.Variabili.Clear()

            dlSalvataggio.daVariabili.Fill(dlSalvataggio.dsSalvataggio.Variabili)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MostraSitoWebCalsafen()
        Try
            ' Process.Start hands the address to the shell. Any exception, for example when
            ' nothing can open it, is swallowed, so the command then does nothing visible.
            Process.Start(AppPreImpostazioni.indirizzoSitoWebCyleLix)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ControllaAggiornamenti()
        Try
            Process.Start(AppPreImpostazioni.indirizzoSitoWebCylelixAggiornamenti)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub MostraAiuto()
        Try
            ' The path is built as pathApp, a backslash, then the help file name. The existence
            ' check uses the bare path, while Process.Start receives it after RacchiudiDoppiApici.
            If (System.IO.File.Exists(AppDefault.pathApp & "\" & AppPreImpostazioni.fileGuidaInLinea)) Then
                Process.Start(RacchiudiDoppiApici(AppDefault.pathApp & "\" & AppPreImpostazioni.fileGuidaInLinea))
            Else
                ' This message appears only when the file is missing. An exception from
                ' Process.Start is swallowed with no message.
                MessageBox.Show("Aiuto non disponibile", AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region
#Region "Tree"
    Private Sub ObjTree_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles ObjTree.AfterSelect
        ' Selection changes are acted on only while eleVisualizzazioneGestioneTerminata equals 1.
        ' Any other value leaves ElementoSelezionato and the view untouched.
        If ElementoSelezionato.eleVisualizzazioneGestioneTerminata = 1 Then
            If ObjTree.SelectedNode IsNot Nothing Then
                ' The Tag is a comma-separated list. Field 0 is the node's code and field 1 its
                ' own id. Then come type/id pairs for its ancestors, from section down to parent.
                ' For example, "REC,12,SEC,3,CAC,7" sets eleTipo REQUISITO, section SEC/3, chapter
                ' CAC/7 and requirement REC/12.
                Dim tagSplit() As String = ObjTree.SelectedNode.Tag.ToString.Split(","c)
                ' Each pair of codes (SEC/SEV, CAC/CAV, REC/REV) takes the same branch. The code
                ' itself is stored in the matching eleTipo field, so the distinction is kept.
                ' Fields a branch does not assign keep their earlier values: selecting a section
                ' leaves eleCapitolo from a previous selection.
                Select Case tagSplit(0)
                    Case "SEC"
                        ElementoSelezionato.eleTipo = "SEZIONE"
                        ElementoSelezionato.eleTipoSezione = tagSplit(0)
                        ElementoSelezionato.eleSezione = tagSplit(1)
                    Case "SEV"
                        ElementoSelezionato.eleTipo = "SEZIONE"
                        ElementoSelezionato.eleTipoSezione = tagSplit(0)
                        ElementoSelezionato.eleSezione = tagSplit(1)
                    Case "CAC"
                        ElementoSelezionato.eleTipo = "CAPITOLO"
                        ElementoSelezionato.eleTipoSezione = tagSplit(2)
                        ElementoSelezionato.eleSezione = tagSplit(3)
                        ElementoSelezionato.eleTipoCapitolo = tagSplit(0)
                        ElementoSelezionato.eleCapitolo = tagSplit(1)
                    Case "CAV"
                        ElementoSelezionato.eleTipo = "CAPITOLO"
                        ElementoSelezionato.eleTipoSezione = tagSplit(2)
                        ElementoSelezionato.eleSezione = tagSplit(3)
                        ElementoSelezionato.eleTipoCapitolo = tagSplit(0)
                        ElementoSelezionato.eleCapitolo = tagSplit(1)
                    Case "REC"
                        ElementoSelezionato.eleTipo = "REQUISITO"
                        ElementoSelezionato.eleTipoSezione = tagSplit(2)
                        ElementoSelezionato.eleSezione = tagSplit(3)
                        ElementoSelezionato.eleTipoCapitolo = tagSplit(4)
                        ElementoSelezionato.eleCapitolo = tagSplit(5)
                        ElementoSelezionato.eleTipoRequisito = tagSplit(0)
                        ElementoSelezionato.eleRequisito = tagSplit(1)
                    Case "REV"
                        ElementoSelezionato.eleTipo = "REQUISITO"
                        ElementoSelezionato.eleTipoSezione = tagSplit(2)
                        ElementoSelezionato.eleSezione = tagSplit(3)
                        ElementoSelezionato.eleTipoCapitolo = tagSplit(4)
                        ElementoSelezionato.eleCapitolo = tagSplit(5)
                        ElementoSelezionato.eleTipoRequisito = tagSplit(0)
                        ElementoSelezionato.eleRequisito = tagSplit(1)
                    ' PAR and COM carry eight fields; sections carry two, chapters four and
                    ' requirements six.
                    Case "PAR"
                        ElementoSelezionato.eleTipo = "PARAGRAFO"
                        ElementoSelezionato.eleTipoSezione = tagSplit(2)
                        ElementoSelezionato.eleSezione = tagSplit(3)
                        ElementoSelezionato.eleTipoCapitolo = tagSplit(4)
                        ElementoSelezionato.eleCapitolo = tagSplit(5)
                        ElementoSelezionato.eleTipoRequisito = tagSplit(6)
                        ElementoSelezionato.eleRequisito = tagSplit(7)
                        ElementoSelezionato.eleTipoParagrafo = tagSplit(0)
                        ElementoSelezionato.eleParagrafo = tagSplit(1)
                    Case "COM"
                        ElementoSelezionato.eleTipo = "COMMA"
                        ElementoSelezionato.eleTipoSezione = tagSplit(2)
                        ElementoSelezionato.eleSezione = tagSplit(3)
                        ElementoSelezionato.eleTipoCapitolo = tagSplit(4)
                        ElementoSelezionato.eleCapitolo = tagSplit(5)
                        ElementoSelezionato.eleTipoRequisito = tagSplit(6)
                        ElementoSelezionato.eleRequisito = tagSplit(7)
                        ElementoSelezionato.eleTipoComma = tagSplit(0)
                        ElementoSelezionato.eleComma = tagSplit(1)
                End Select

                ' Runs after the fields are updated, for every selected node, including one whose
                ' code matches no Case and so changed nothing.
                ControllerVisualizzazione()
            End If
        End If
    End Sub

#End Region

End Class
