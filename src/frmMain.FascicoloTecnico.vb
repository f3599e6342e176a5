Option Explicit On 

Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Windows.Forms
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinDock
Imports Microsoft.VisualBasic
Imports System.Math


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Codice generato dalla Progettazione Windows Form "

#End Region

#Region "Fascicolo tecnico - tabella analisi rischi"

    ''' <summary>
    ''' Sets the active evaluation row's height to fit its cell contents. It follows the same
    ''' pattern as autoSizeRigaAllegatiFt and autoSizeRigaImmaginiFt, which run after their edit
    ''' dialogs close.
    ''' </summary>
    Private Sub autoSizeRigaValutazioneFt()
        Try
            ' ActiveRow may be Nothing, for example after a delete. The exception that follows is
            ' swallowed, so resizing is best effort.
            Me.grdValutazioneFt.ActiveRow.PerformAutoSize()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The grid raises this after it has made a row active, so ActiveRow here is the row just
    ''' activated, whether it was clicked, reached with the keyboard or set from code.
    ''' </summary>
    Private Sub grdValutazioneFt_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdValutazioneFt.AfterRowActivate
        ' This keeps the selection in step with the active row, so the highlighted row is the one
        ' the toolbar actions use.
        Me.grdValutazioneFt.ActiveRow.Selected = True
    End Sub

    ''' <summary>
    ''' A double-click on an evaluation row runs the same edit action as the toolbar, so a row can
    ''' be changed without going to the toolbar.
    ''' </summary>
    Private Sub grdValutazioneFt_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdValutazioneFt.DoubleClickRow
        Me.ModificaFtValutazione()
    End Sub

#End Region

#Region "Fascicolo tecnico - allegati"

    ''' <summary>
    ''' Reloads the shared FtAllegati table for the element that is selected now. The table is
    ''' cleared first so that rows loaded for an earlier element do not stay beside the new ones.
    ''' Because grdAllegatiFt is bound to this same table in MostraAllegatiFt, refilling it changes
    ''' what the grid shows without binding again.
    ''' </summary>
    Private Sub CaricaAllegatiFt()
        Try
            '---------------------------------------------------------------
            ClassMain.dlSalvataggio.dsSalvataggio.FtAllegati.Clear()
            ' The loading adapter's select command takes the element code through its comCodice
            ' parameter. The value is taken from ElementoSelezionato at call time, so the element
            ' must be selected before this runs.
            ClassMain.dlSalvataggio.daFtAllegatiComCodice.SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ' Loading uses daFtAllegatiComCodice, while deleting sends changes through
            ' daFtAllegati. The two adapters share the one dataset table.
            ClassMain.dlSalvataggio.daFtAllegatiComCodice.Fill(ClassMain.dlSalvataggio.dsSalvataggio.FtAllegati)
            '---------------------------------------------------------------
        Catch ex As Exception
            ' A loading failure is shown with ex.ToString(), so the user sees the exception type,
            ' message and stack trace, not only the message. The table is left in whatever state
            ' the Clear and Fill reached.
            MessageBox.Show(ex.ToString(), _
                ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the grid to the whole table, not to a filtered view. The grid therefore shows exactly
    ''' the rows that CaricaAllegatiFt last loaded for the selected element.
    ''' </summary>
    Private Sub MostraAllegatiFt()
        '-------------------------------------------------------------
        Me.grdAllegatiFt.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.FtAllegati
        '-------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Dispatches on the clicked button's Tag. Each branch compares the tag with a fixed string,
    ''' and a button whose tag matches none of the four does nothing.
    ''' </summary>
    Private Sub tbarFascicoloTecnicoAllegati_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarFascicoloTecnicoAllegati.ButtonClick
        '-------------------------------------------------------------
        Dim tag As Object = e.Button.Tag
        '-------------------------------------------------------------
        If tag = "btnNuovoFtAllegati" Then
            NuovoFtAllegati()
        ElseIf tag = "btnModificaFtAllegati" Then
            ModificaFtAllegati()
        ElseIf tag = "btnEliminaFtAllegati" Then
            EliminaFtAllegati()
        ElseIf tag = "btnArchivioFtAllegati" Then
            ' The archive action picks an existing attachment through a separate dialog. It may
            ' then open the edit dialog, depending on the value that dialog leaves in
            ' AppStato.ftaId.
            ArchivioFtAllegati()
        End If
        '-------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Adds an attachment. AppStato.ftaId is the only channel between this form and
    ''' FrmEditFtAllegati, because the dialog is built without arguments. Setting -1 before
    ''' ShowDialog marks a new record. Whatever id the field holds after the dialog closes is passed
    ''' to SelezionaRigaAllegatiFt. A positive id activates that row, while -1 or 0 leaves the
    ''' selection as it was.
    ''' </summary>
    Private Sub NuovoFtAllegati()
        Try
            '-------------------------------------------------------------
            ClassMain.AppStato.ftaId = -1
            '-------------------------------------------------------------
            Dim frmDialogFtAllegati As New FrmEditFtAllegati
            '-------------------------------------------------------------
            frmDialogFtAllegati.ShowDialog()
            '-------------------------------------------------------------
            Me.SelezionaRigaAllegatiFt(ClassMain.AppStato.ftaId)
            '-------------------------------------------------------------
            Me.autoSizeRigaAllegatiFt()
            '-------------------------------------------------------------
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Edits the attachment in the active row. Its id is placed in AppStato.ftaId before the dialog
    ''' opens, which is how FrmEditFtAllegati learns which record to show. Unlike NuovoFtAllegati,
    ''' it does not search for the row afterwards, because the edited row is still the active one
    ''' and only needs resizing.
    ''' </summary>
    Private Sub ModificaFtAllegati()
        Try
            '-------------------------------------------------------------
            If Me.grdAllegatiFt.Rows.Count < 1 Then
                ' With an empty grid there is nothing to edit, so the action ends before
                ' AppStato.ftaId is touched.
                Exit Sub
            End If
            '-------------------------------------------------------------
            If Me.grdAllegatiFt.ActiveRow IsNot Nothing Then
                ' CInt throws on a DBNull id. The empty Catch then ends the action without opening
                ' the dialog or showing any message.
                ClassMain.AppStato.ftaId = CInt(Me.grdAllegatiFt.ActiveRow.Cells("ftaId").Value)
            Else
                ' A grid with rows but no active row also ends the action silently, keeping the
                ' previous ftaId.
                Exit Sub
            End If
            '-------------------------------------------------------------
            Dim frmDialogFtAllegati As New FrmEditFtAllegati
            '-------------------------------------------------------------
            frmDialogFtAllegati.ShowDialog()
            '-------------------------------------------------------------
            Me.autoSizeRigaAllegatiFt()
            '-------------------------------------------------------------
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the attachment in the active row after the user confirms. The row is marked deleted
    ''' in the dataset, the change is sent to the database, and the table is then accepted. Unlike
    ''' the other actions in this region, failures here are reported, not swallowed.
    ''' </summary>
    Private Sub EliminaFtAllegati()
        Try
            '-------------------------------------------------------------
            If Me.grdAllegatiFt.Rows.Count < 1 Then
                Exit Sub
            End If
            '-------------------------------------------------------------
            If Me.grdAllegatiFt.ActiveRow IsNot Nothing Then
                ' The id is read from the grid, and the dataset row is then found by primary key,
                ' not taken from the grid row. If the id is not in the table, FindByftaId returns
                ' Nothing, the Delete call throws, and the error box in the Catch is shown.
                ClassMain.AppStato.ftaId = CInt(Me.grdAllegatiFt.ActiveRow.Cells("ftaId").Value)
            Else
                Exit Sub
            End If
            '-------------------------------------------------------------
            Dim msgBoxButtons As MessageBoxButtons = MessageBoxButtons.YesNo
            ' The confirmation below uses this form as owner and makes Button2 of YesNo, which is
            ' No, the default. Pressing Enter alone therefore cancels the delete.
            Dim result As System.Windows.Forms.DialogResult
            '-------------------------------------------------------------
            result = MessageBox.Show(Me, "Eliminare l'elemento selezionato?" _
                            , ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione _
                            , msgBoxButtons _
                            , MessageBoxIcon.Question _
                            , MessageBoxDefaultButton.Button2)
            '-------------------------------------------------------------
            If result = System.Windows.Forms.DialogResult.Yes Then
                '------------------------------------------------------
                ClassMain.dlSalvataggio.dsSalvataggio.FtAllegati.FindByftaId(ClassMain.AppStato.ftaId).Delete()
                ' Update has to run before AcceptChanges. AcceptChanges drops the deleted row from
                ' the table, and the adapter would then find nothing to delete in the database.
                ClassMain.dlSalvataggio.daFtAllegati.Update(ClassMain.dlSalvataggio.dsSalvataggio.FtAllegati)
                ' This line is reached only if Update did not throw. When Update fails, control
                ' goes to the Catch, and the row stays in the Deleted state in the table until
                ' something else accepts or rejects it.
                ClassMain.dlSalvataggio.dsSalvataggio.FtAllegati.AcceptChanges()
                ' After a delete the id returns to 0, the same state the archive flow starts from.
                ClassMain.AppStato.ftaId = 0
                '------------------------------------------------------
            End If
            '-------------------------------------------------------------
        Catch ex As Exception
            ' Only delete failures are reported to the user. The other actions on this screen
            ' swallow their exceptions.
            MessageBox.Show(ex.ToString(), _
                ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Adds an attachment from the archive using a numeric handshake on AppStato.ftaId. The field
    ''' is set to 0 before the archive dialog opens. Only if that dialog leaves -2 does the edit
    ''' dialog open. Any other value ends the action. For example, if the archive dialog sets -2,
    ''' the edit dialog opens with ftaId still -2, and if it then leaves 42, the row with ftaId 42
    ''' becomes active.
    ''' </summary>
    Private Sub ArchivioFtAllegati()
        Try
            '-------------------------------------------------------------
            ClassMain.AppStato.ftaId = 0
            '-------------------------------------------------------------
            Dim frmDialogArchivioFtAllegati As New FrmArchivioFtAllegati
            '-------------------------------------------------------------
            frmDialogArchivioFtAllegati.ShowDialog()
            '-------------------------------------------------------------
            If ClassMain.AppStato.ftaId = -2 Then
                ' The edit dialog opens with AppStato.ftaId still at -2, so -2 is the state it
                ' starts from on this path, unlike the -1 that NuovoFtAllegati sets.
                Dim frmDialogFtAllegati As New FrmEditFtAllegati
                '-------------------------------------------------------------
                frmDialogFtAllegati.ShowDialog()
                '-------------------------------------------------------------
                Me.SelezionaRigaAllegatiFt(ClassMain.AppStato.ftaId)
                '-------------------------------------------------------------
                Me.autoSizeRigaAllegatiFt()
            End If
            '-------------------------------------------------------------
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Makes the grid row whose ftaId cell equals the given id active and selected, by a linear
    ''' scan over the grid's top-level rows. Rows outside band 0 are skipped. For example, with rows
    ''' holding ids 12, 57 and 80, the call SelezionaRigaAllegatiFt(57) activates the second row. If
    ''' no row matches, the active row is left unchanged. A cell that CInt cannot convert ends the
    ''' scan through the empty Catch.
    ''' </summary>
    Private Sub SelezionaRigaAllegatiFt(ByVal ftaId As Integer)
        Try
            ' Negative and zero ids are accepted but do nothing. Only a positive id is searched
            ' for, and an empty grid returns at once.
            If Me.grdAllegatiFt.Rows.Count < 1 Then Exit Sub
            '-------------------------------------------------------------
            If ftaId < 0 Then
                '-------------------------------------------------------------
            ElseIf ftaId = 0 Then
                '-------------------------------------------------------------
            ElseIf ftaId > 0 Then
                '---------------------------------------------------------------
                Dim ugr As UltraGridRow
                '---------------------------------------------------------------
                For riga As Integer = 0 To Me.grdAllegatiFt.Rows.Count - 1
                    '-------------------------------------------------------------
                    ugr = Me.grdAllegatiFt.Rows(riga)
                    '-------------------------------------------------------------
                    If ugr.Band.Index = 0 Then
                        '-------------------------------------------------------------
                        If CInt(ugr.Cells("ftaId").Value) = ftaId Then
                            '-------------------------------------------------------------
                            Me.grdAllegatiFt.ActiveRow = ugr
                            ' The loop does not stop on a match. If the same id appeared twice,
                            ' the last matching row would end up active.
                            ugr.Selected = True
                            '-------------------------------------------------------------
                        End If
                        '-------------------------------------------------------------
                    End If
                    '-------------------------------------------------------------
                Next
                '-------------------------------------------------------------
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resizes the active attachment row after a dialog so that multi-line text entered there is
    ''' fully visible.
    ''' </summary>
    Private Sub autoSizeRigaAllegatiFt()
        Try
            ' ActiveRow may be Nothing, for example after a delete or a cancelled dialog. The
            ' exception that follows is swallowed.
            Me.grdAllegatiFt.ActiveRow.PerformAutoSize()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This also runs when SelezionaRigaAllegatiFt sets ActiveRow from code, so a row chosen by id
    ''' is highlighted the same way as one the user clicked.
    ''' </summary>
    Private Sub grdAllegatiFt_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdAllegatiFt.AfterRowActivate
        ' This keeps the selection in step with the active row, so the highlighted row is the one
        ' edit and delete read ftaId from.
        Me.grdAllegatiFt.ActiveRow.Selected = True
    End Sub

    ''' <summary>
    ''' A double-click goes through ModificaFtAllegati, so the same empty-grid and no-active-row
    ''' checks apply as for the toolbar button.
    ''' </summary>
    Private Sub grdAllegatiFt_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdAllegatiFt.DoubleClickRow
        ModificaFtAllegati()
    End Sub

#End Region

#Region "Fascicolo tecnico - immagini"

    ''' <summary>
    ''' Reloads the shared FtImmagini table for the selected element in the same order as
    ''' CaricaAllegatiFt: clear, set the comCodice parameter, then fill. Without the Clear, images
    ''' of a previously selected element would remain in the grid.
    ''' </summary>
    Private Sub CaricaImmaginiFt()
        Try
            '---------------------------------------------------------------
            ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini.Clear()
            ClassMain.dlSalvataggio.daFtImmaginiComCodice.SelectCommand.Parameters("comCodice").Value = ClassMain.ElementoSelezionato.eleComma
            ' Images are loaded through daFtImmaginiComCodice but deleted through daFtImmagini, so
            ' both adapters must match the same table layout.
            ClassMain.dlSalvataggio.daFtImmaginiComCodice.Fill(ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini)
            '---------------------------------------------------------------
        Catch ex As Exception
            ' As for attachments, the full exception text is shown, and the table may be left
            ' empty or partly filled.
            MessageBox.Show(ex.ToString(), _
                ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the image grid to the whole FtImmagini table. What it shows depends only on what
    ''' CaricaImmaginiFt last loaded.
    ''' </summary>
    Private Sub MostraImmaginiFt()
        '-------------------------------------------------------------
        Me.grdImmaginiFt.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini
        '-------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Dispatches the image toolbar by button Tag to one of six actions, and any other tag is
    ''' ignored. Edit, delete, preview, open file and open folder all act on the active row.
    ''' </summary>
    Private Sub tbarFascicoloTecnicoImmagini_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarFascicoloTecnicoImmagini.ButtonClick
        '-------------------------------------------------------------
        Dim tag As Object = e.Button.Tag
        '-------------------------------------------------------------
        If tag = "btnNuovoFtImmagini" Then
            NuovoFtImmagini()
        ElseIf tag = "btnModificaFtImmagini" Then
            ModificaFtImmagini()
        ElseIf tag = "btnEliminaFtImmagini" Then
            EliminaFtImmagini()
        ElseIf tag = "btnAnteprimaFtImmagini" Then
            ' Preview shows the image inside the application, while the two actions below hand the
            ' file or its folder to the operating system.
            AnteprimaFtImmagini()
        ElseIf tag = "btnApriFileFtImmagini" Then
            ' Opens the image file itself, with the default handler or with a program chosen in
            ' the preferences.
            ApriFileFtImmagini()
        ElseIf tag = "btnApriCartellaFtImmagini" Then
            ' Opens the folder that contains the image file.
            ApriCartellaFtImmagini()
        End If
        '-------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Adds an image record with the same handshake as attachments, through AppStato.ftiId. The
    ''' value -1 before the dialog means a new record, and a positive id left afterwards makes that
    ''' row active.
    ''' </summary>
    Private Sub NuovoFtImmagini()
        Try
            '-------------------------------------------------------------
            ClassMain.AppStato.ftiId = -1
            '-------------------------------------------------------------
            Dim frmDialogFtImmagini As New FrmEditFtImmagini
            '-------------------------------------------------------------
            frmDialogFtImmagini.ShowDialog()
            '-------------------------------------------------------------
            Me.SelezionaRigaImmaginiFt(ClassMain.AppStato.ftiId)
            '-------------------------------------------------------------
            Me.autoSizeRigaImmaginiFt()
            '-------------------------------------------------------------
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Edits the image in the active row. AppStato.ftiId carries the row's id to FrmEditFtImmagini,
    ''' which is created without arguments.
    ''' </summary>
    Private Sub ModificaFtImmagini()
        Try
            '-------------------------------------------------------------
            If Me.grdImmaginiFt.Rows.Count < 1 Then
                ' An empty grid ends the action before the shared id is changed.
                Exit Sub
            End If
            '-------------------------------------------------------------
            If Me.grdImmaginiFt.ActiveRow IsNot Nothing Then
                ' CInt throws on a DBNull id. The empty Catch then ends the action without opening
                ' the dialog or showing any message.
                ClassMain.AppStato.ftiId = CInt(Me.grdImmaginiFt.ActiveRow.Cells("ftiId").Value)
            Else
                ' With no active row, there is no record to pass to the dialog, so the action ends
                ' silently.
                Exit Sub
            End If
            '-------------------------------------------------------------
            Dim frmDialogFtImmagini As New FrmEditFtImmagini
            '-------------------------------------------------------------
            frmDialogFtImmagini.ShowDialog()
            '-------------------------------------------------------------
            Me.autoSizeRigaImmaginiFt()
            '-------------------------------------------------------------
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the active image after confirmation, following the same steps and the same error
    ''' reporting as EliminaFtAllegati.
    ''' </summary>
    Private Sub EliminaFtImmagini()
        Try
            '-------------------------------------------------------------
            If Me.grdImmaginiFt.Rows.Count < 1 Then
                Exit Sub
            End If
            '-------------------------------------------------------------
            If Me.grdImmaginiFt.ActiveRow IsNot Nothing Then
                ' This id is used below to find the dataset row by key. An id that is not in the
                ' table makes the Delete call throw, and the error is shown.
                ClassMain.AppStato.ftiId = CInt(Me.grdImmaginiFt.ActiveRow.Cells("ftiId").Value)
            Else
                Exit Sub
            End If
            '-------------------------------------------------------------
            Dim msgBoxButtons As MessageBoxButtons = MessageBoxButtons.YesNo
            ' The confirmation that follows defaults to No (Button2), as in the attachment delete.
            Dim result As System.Windows.Forms.DialogResult
            '-------------------------------------------------------------
            result = MessageBox.Show(Me, "Eliminare l'elemento selezionato?" _
                            , ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione _
                            , msgBoxButtons _
                            , MessageBoxIcon.Question _
                            , MessageBoxDefaultButton.Button2)
            '-------------------------------------------------------------
            If result = System.Windows.Forms.DialogResult.Yes Then
                '------------------------------------------------------
                ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini.FindByftiId(ClassMain.AppStato.ftiId).Delete()
                ' Sends the pending delete to the database through the update adapter. If it
                ' throws, the row stays marked Deleted in the table, and the next line is skipped.
                ClassMain.dlSalvataggio.daFtImmagini.Update(ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini)
                ' Accepting removes the deleted row from the table and from the bound grid.
                ClassMain.dlSalvataggio.dsSalvataggio.FtImmagini.AcceptChanges()
                ' After a delete the id returns to 0. The delete order above follows the
                ' attachment version: Update first, then AcceptChanges.
                ClassMain.AppStato.ftiId = 0
                '------------------------------------------------------
            End If
            '-------------------------------------------------------------
        Catch ex As Exception
            ' Delete errors, including a missing row or a database failure, are the only image
            ' errors shown to the user.
            MessageBox.Show(ex.ToString(), _
                ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the preview dialog for the active image. FrmAnteprimaImmagini takes its input from
    ''' ClassMain.eleAnteprimaImmagine, so the three fields must be set before ShowDialog. The
    ''' values come from the same cells and the same base folder that ApriFileFtImmagini uses.
    ''' </summary>
    Private Sub AnteprimaFtImmagini()
        Try
            '-------------------------------------------------------------
            If Me.grdImmaginiFt.Rows.Count < 1 Then
                Exit Sub
            End If
            '-------------------------------------------------------------
            If Me.grdImmaginiFt.ActiveRow IsNot Nothing Then
                ' The preview form is created without arguments. File, relative path and base
                ' folder are set on ClassMain.eleAnteprimaImmagine before the dialog is shown.
                ClassMain.eleAnteprimaImmagine.aiFile = Me.grdImmaginiFt.ActiveRow.Cells("ftiFile").Value.ToString
                ' The stored relative path goes to the preview next to the file name, and a DBNull
                ' cell arrives there as an empty string.
                ClassMain.eleAnteprimaImmagine.aiPercorso = Me.grdImmaginiFt.ActiveRow.Cells("ftiPercorso").Value.ToString
                ' The base folder comes from the current save-file settings, not from the image
                ' row. Every image is therefore previewed relative to the same base.
                ClassMain.eleAnteprimaImmagine.aiPercorsoDs = ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio
            Else
                ' Without an active row, no preview opens and eleAnteprimaImmagine keeps its
                ' previous values.
                Exit Sub
            End If
            '-------------------------------------------------------------
            Dim frm As New FrmAnteprimaImmagini
            '-------------------------------------------------------------
            frm.ShowDialog()
            '-------------------------------------------------------------
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the active image file outside the application. ComponiLinkReale builds the full path
    ''' from the file name, the stored relative path and the base folder. An empty result means
    ''' there is nothing to open, and the method then returns without a message. Any exception,
    ''' including one raised while launching, is swallowed.
    ''' </summary>
    Private Sub ApriFileFtImmagini()
        Try
            '------------------------------------------------------------
            Dim percorsoReale As String
            '------------------------------------------------------------
            If Me.grdImmaginiFt.Rows.Count < 1 Then
                ' An empty grid ends the action before any path is built.
                Exit Sub
            End If
            '------------------------------------------------------------
            If Me.grdImmaginiFt.ActiveRow IsNot Nothing Then
                '------------------------------------------------------------
                Dim immagineFile As String = Me.grdImmaginiFt.ActiveRow.Cells("ftiFile").Value.ToString
                ' A DBNull cell turns into an empty string through ToString. A cell value of
                ' Nothing would throw, and the exception is swallowed.
                Dim immaginePercorso As String = Me.grdImmaginiFt.ActiveRow.Cells("ftiPercorso").Value.ToString
                ' The same base folder as in the preview is used, so the file that is opened
                ' matches the file that is previewed.
                Dim immaginePercorsoDs As String = ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio
                '------------------------------------------------------------
                percorsoReale = ClassMain.ComponiLinkReale(immagineFile, immaginePercorso, immaginePercorsoDs)
                '------------------------------------------------------------
                If percorsoReale <> "" Then
                    ' A preference value of 1 opens the file with no program named. Any other
                    ' value uses the program set in showFileImmaginiProgramma.
                    If ClassMain.AppPreferenze.showFileImmaginiTipo = 1 Then
                        ' With no program given, LanciaFile receives empty strings for both extra
                        ' arguments.
                        ClassMain.LanciaFile(percorsoReale, "", "")
                    Else
                        ' The configured program name is passed as the third argument. The second
                        ' argument stays empty in both branches.
                        ClassMain.LanciaFile(percorsoReale, "", ClassMain.AppPreferenze.showFileImmaginiProgramma)
                    End If
                    Exit Sub
                    '-------------------------------------------------------------
                End If
                '------------------------------------------------------------
            Else
                ' With no active row, nothing is opened.
                Exit Sub
            End If
            '------------------------------------------------------------
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the folder that holds the active image. The full path is built exactly as in
    ''' ApriFileFtImmagini, and ScorporaFilePercorso with part 2 then extracts the part handed to
    ''' LanciaCartella. An empty composed path opens nothing.
    ''' </summary>
    Private Sub ApriCartellaFtImmagini()
        Try
            '------------------------------------------------------------
            Dim percorsoReale As String
            '------------------------------------------------------------
            If Me.grdImmaginiFt.Rows.Count < 1 Then
                Exit Sub
            End If
            '------------------------------------------------------------
            If Me.grdImmaginiFt.ActiveRow IsNot Nothing Then
                '------------------------------------------------------------
                Dim immagineFile As String = Me.grdImmaginiFt.ActiveRow.Cells("ftiFile").Value.ToString
                ' A DBNull relative path becomes an empty string, and in that case
                ' ComponiLinkReale receives only the file name and the base folder.
                Dim immaginePercorso As String = Me.grdImmaginiFt.ActiveRow.Cells("ftiPercorso").Value.ToString
                ' The base folder comes from the current save-file settings, as in the other image
                ' actions.
                Dim immaginePercorsoDs As String = ClassMain.DatiFileSalvataggioVF.percorsodirectorydsmodulosalvataggio
                '------------------------------------------------------------
                percorsoReale = ClassMain.ComponiLinkReale(immagineFile, immaginePercorso, immaginePercorsoDs)
                '------------------------------------------------------------
                If percorsoReale <> "" Then
                    ' The folder opened is derived from the composed full path, not from the
                    ' stored relative path.
                    ClassMain.LanciaCartella(ClassMain.ScorporaFilePercorso(percorsoReale, 2))
                    Exit Sub
                    '-------------------------------------------------------------
                End If
                '------------------------------------------------------------
            Else
                ' With no active row, no folder is opened.
                Exit Sub
            End If
            '------------------------------------------------------------
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Activates and selects the top-level image row whose ftiId equals the given id, by a linear
    ''' scan. Zero and negative ids, the values the edit handshake uses, change nothing. If no row
    ''' matches, the active row stays as it was.
    ''' </summary>
    Private Sub SelezionaRigaImmaginiFt(ByVal ftiId As Integer)
        Try
            '-------------------------------------------------------------
            If Me.grdImmaginiFt.Rows.Count < 1 Then Exit Sub
            '-------------------------------------------------------------
            If ftiId < 0 Then
                '-------------------------------------------------------------
            ElseIf ftiId = 0 Then
                '-------------------------------------------------------------
            ElseIf ftiId > 0 Then
                '---------------------------------------------------------------
                Dim ugr As UltraGridRow
                '---------------------------------------------------------------
                For riga As Integer = 0 To Me.grdImmaginiFt.Rows.Count - 1
                    '-------------------------------------------------------------
                    ugr = Me.grdImmaginiFt.Rows(riga)
                    '-------------------------------------------------------------
                    If ugr.Band.Index = 0 Then
                        '-------------------------------------------------------------
                        If CInt(ugr.Cells("ftiId").Value) = ftiId Then
                            '-------------------------------------------------------------
                            Me.grdImmaginiFt.ActiveRow = ugr
                            ' The loop does not stop on a match. If the same id appeared twice,
                            ' the last matching row would end up active.
                            ugr.Selected = True
                            '-------------------------------------------------------------
                        End If
                        '-------------------------------------------------------------
                    End If
                    '-------------------------------------------------------------
                Next
                '-------------------------------------------------------------
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resizes the active image row after a dialog closes, so that edited text fits.
    ''' </summary>
    Private Sub autoSizeRigaImmaginiFt()
        Try
            ' ActiveRow may be Nothing, for example after a delete or a cancelled dialog. The
            ' exception that follows is swallowed.
            Me.grdImmaginiFt.ActiveRow.PerformAutoSize()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This runs for activations made from code as well, for example by SelezionaRigaImmaginiFt, so
    ''' the row found by id is highlighted too.
    ''' </summary>
    Private Sub grdImmaginiFt_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdImmaginiFt.AfterRowActivate
        ' This keeps the selection in step with the active row, so the highlighted row is the one
        ' edit, delete and preview use.
        Me.grdImmaginiFt.ActiveRow.Selected = True
    End Sub

    ''' <summary>
    ''' A double-click uses the same edit path as the toolbar's edit button, with the same early
    ''' exits.
    ''' </summary>
    Private Sub grdImmaginiFt_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdImmaginiFt.DoubleClickRow
        '----------------------------------------------------------------
        Me.ModificaFtImmagini()
        '----------------------------------------------------------------
    End Sub

#End Region

#Region "Fascicolo tecnico - aiuti"

    ''' <summary>
    ''' Shows the help texts for the selected element. A DataView over the shared AiutiCompilativi
    ''' table is filtered on comCodice and sorted by acId. Single quotes in the code are doubled
    ''' because the filter puts the value inside a quoted literal. For example, the code AB'1 gives
    ''' the filter comCodice = 'AB''1'. If building the view fails, the error is swallowed and the
    ''' grid keeps its previous source.
    ''' </summary>
    Private Sub MostraAiutiFt()
        Try
            '-------- aiuti
            Dim ftAiFilterB As String = "comCodice = '" & Replace(ClassMain.ElementoSelezionato.eleComma, "'", "''") & "'"
            ' CurrentRows leaves out rows deleted in the dataset but not yet accepted. The view is
            ' rebuilt from the shared table each time this method is called.
            Dim ftAiDataViewB As New DataView(ClassMain.dlModulo.dsModulo.Tables("AiutiCompilativi"), ftAiFilterB, "acId", DataViewRowState.CurrentRows)
            ' A new view is assigned on each call and replaces the previous one. The underlying
            ' table is shared and is not copied.
            Me.grdAiutiFt.DataSource = ftAiDataViewB
            '---------------------------------------------------
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Fascicolo tecnico - esempi"

    ''' <summary>
    ''' Shows the examples for the selected element through a filtered and sorted DataView over the
    ''' shared Esempi table. Quotes are escaped in the same way as for the help texts, and a failure
    ''' leaves the grid's previous source in place.
    ''' </summary>
    Private Sub MostraEsempiFt()
        Try
            '-------- esempi
            Dim ftEsFilterB As String = "comCodice = '" & Replace(ClassMain.ElementoSelezionato.eleComma, "'", "''") & "'"
            ' Rows are sorted by esOrdine, and esId breaks ties, so examples with the same order
            ' value still appear in a fixed order.
            Dim ftEsDataViewB As New DataView(ClassMain.dlModulo.dsModulo.Tables("Esempi"), ftEsFilterB, "esOrdine, esId", DataViewRowState.CurrentRows)
            ' Binding the view, not the table, limits the grid to the selected element's examples
            ' while the table keeps those of every element.
            Me.grdEsempiFt.DataSource = ftEsDataViewB
            '-------- fine
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies the active example to the clipboard as a StrClipboard structure. The marker string is
    ''' stored as cliTipo, and the three description fields are stored with a space put in front of
    ''' every occurrence of the marker. The check before the Try uses VisibleRowCount, so a grid
    ''' whose rows are all hidden copies nothing. An example with DBNull descriptions copies empty
    ''' strings.
    ''' </summary>
    Private Sub CopiaEsempioFt()
        '-------------------------------------------------------------
        Dim dsModuloSep As String = "#DSVF3F"
        '-------------------------------------------------------------
        If Me.grdEsempiFt.Rows.VisibleRowCount < 1 Then Exit Sub
        '-------------------------------------------------------------
        Dim StrClipboard As New ClassMain.StrClipboard
        '------------------------------------------------------------
        Try
            '------------------------------------------------------------
            If Me.grdEsempiFt.ActiveRow IsNot Nothing Then
                '-------------------------------------------------------------
                StrClipboard.cliTipo = dsModuloSep
                ' Every occurrence of the marker gets a space in front of it. For example,
                ' abc#DSVF3Fdef becomes abc #DSVF3Fdef. The same replacement is applied to all
                ' three text fields.
                StrClipboard.cliTesto01 = Replace(Me.grdEsempiFt.ActiveRow.Cells("esDescrizioneA").Value.ToString, dsModuloSep, " " & dsModuloSep)
                ' The second description receives the same marker replacement as the first.
                StrClipboard.cliTesto02 = Replace(Me.grdEsempiFt.ActiveRow.Cells("esDescrizioneB").Value.ToString, dsModuloSep, " " & dsModuloSep)
                ' The third description receives the same marker replacement as the first and
                ' second.
                StrClipboard.cliTesto03 = Replace(Me.grdEsempiFt.ActiveRow.Cells("esDescrizioneC").Value.ToString, dsModuloSep, " " & dsModuloSep)
                '-------------------------------------------------------------
                Dim retCopiaClip As Boolean = ClassMain.SetCD(StrClipboard)
                '-------------------------------------------------------------
            End If
            '------------------------------------------------------------
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only the copy button is handled on this toolbar, and any other tag does nothing.
    ''' </summary>
    Private Sub tbarFascicoloTecnicoEsempi_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarFascicoloTecnicoEsempi.ButtonClick
        '-------------------------------------------------------------
        Dim tag As Object = e.Button.Tag
        '-------------------------------------------------------------
        If tag = "btnCopiaFtEsempi" Then
            ' Copying reads the active example row, which AfterRowActivate keeps selected.
            CopiaEsempioFt()
        End If
        '-------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' The copy action reads ActiveRow, so this handler makes the highlighted row and the copied
    ''' row the same.
    ''' </summary>
    Private Sub grdEsempiFt_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEsempiFt.AfterRowActivate
        ' This keeps the selection in step with the active row, so the highlighted row is the one
        ' copied.
        Me.grdEsempiFt.ActiveRow.Selected = True
    End Sub

#End Region

    ''' <summary>
    ''' When the main tab changes, the summary of the tab being entered is reloaded. For the
    ''' technical file tab and the risk analysis tab, the summary is loaded, shown, and its inner
    ''' tab is selected. Any other tab key causes no work. The Nothing check stops a change that
    ''' reports no tab from being read.
    ''' </summary>
    Private Sub utcMain_SelectedTabChanged(ByVal sender As Object, _
       ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcMain.SelectedTabChanged
        '------------------------------------------------
        If e.Tab IsNot Nothing Then
            ' The summary is reloaded every time this tab is selected, and the inner tab returns
            ' to the summary page.
            If e.Tab.Key = "fascicolo" Then
                ' The load step runs before the show step, so that what is displayed reflects the
                ' element selected when the tab is entered.
                Me.CaricaRiepilogoFt()
                Me.MostraRiepilogoFt()
                ' The inner tab control is reset to its summary page on each entry, whatever page
                ' was open before.
                Me.utcFascicoloTecnico.Tabs("riepilogo").Selected = True
            End If
            ' The summary is reloaded every time this tab is selected, and the inner tab returns
            ' to the summary page.
            If e.Tab.Key = "analisi" Then
                ' The risk analysis summary follows the same load-then-show order as the technical
                ' file summary above.
                Me.CaricaRiepilogoAr()
                Me.MostraRiepilogoAr()
                ' The inner risk analysis tab control is also returned to its summary page each
                ' time the tab is entered.
                Me.utcAnalisiRischi.Tabs("riepilogo").Selected = True
            End If
        End If
        '------------------------------------------------
    End Sub

End Class
