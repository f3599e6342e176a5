' Lists pictogram rows from a shared dataset table in a grid and lets the user add, edit, delete
' or preview them through the toolbar, or edit with a double-click. The editor and preview dialogs
' get their input only through shared state: AppStato.ptId holds the chosen id (-1 for a new item,
' 0 after a delete), and eleAnteprimaImmagine holds the image path. After the editor closes, the
' grid is bound again to the same table so that changes show. Any error in these actions is shown
' with the full exception text.
Option Strict Off
Option Explicit On
Public Class FrmGestionePitt
    Inherits System.Windows.Forms.Form

#Region "Controllo Preset Form"

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Me.Close()
    End Sub

    Private Sub FrmGestionePitt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Width and height are set from preferences within the form's minimum and maximum sizes
        ' before the position is worked out, because the position functions take the final width
        ' and height.
        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200)
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)
        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)

        Me.grdPittogrammi.Font = CreaFontdaPreferenze()

        MostraPittogrammi()

    End Sub

    Private Sub MostraPittogrammi()

        Me.grdPittogrammi.DataSource = dlSalvataggio.dsSalvataggio.Pittogrammi

    End Sub

    Private Sub tbarPittogrammi_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarPittogrammi.ButtonClick

        ' Tag is an Object; with Option Strict Off it is compared here as a string. A button whose
        ' tag matches no case does nothing.
        Select Case e.Button.Tag
            Case "btnNuovoPitt"
                NuovoPitt()
            Case "btnModificaPitt"
                ModificaPitt()
            Case "btnEliminaPitt"
                EliminaPitt()
            Case "btnAnteprimaPitt"
                Anteprima()

        End Select

    End Sub

#End Region

#Region "GestionePittogrammi"

    Private Sub NuovoPitt()

        Try

            'inizializ o resetto variabili
            AppStato.ptId = -1

            ' ptId was set to -1 above to mean a new item. After the dialog closes,
            ' SelezionaRigaPitt selects the row whose id AppStato.ptId then holds; if it is still
            ' -1 or 0, no row is selected.
            Using frmPittogrammi As New FrmPittogrammi
                frmPittogrammi.ShowDialog()
            End Using

            'Per ricaricare i dati nella Datagrid
            Me.grdPittogrammi.DataSource = dlSalvataggio.dsSalvataggio.Pittogrammi

            Call SelezionaRigaPitt(AppStato.ptId)
            ' autoSizeRigaPitt works on the active row. If there is none, its error is swallowed
            ' there.
            Call autoSizeRigaPitt()

        Catch ex As Exception

            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub ModificaPitt()

        Try

            If Me.grdPittogrammi.Rows.Count < 1 Then Exit Sub

            If Not Me.grdPittogrammi.ActiveRow Is Nothing Then
                ' The id is written to the shared state before the dialog opens, so it is already
                ' set when the dialog is shown.
                AppStato.ptId = CInt(Me.grdPittogrammi.ActiveRow.Cells("ptId").Value)
            Else
                Exit Sub
            End If

            Using frmPitt As New FrmPittogrammi
                frmPitt.ShowDialog()
            End Using

            'Per ricaricare i dati nella Datagrid
            Me.grdPittogrammi.DataSource = dlSalvataggio.dsSalvataggio.Pittogrammi

            Call autoSizeRigaPitt()

        Catch ex As Exception

            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub EliminaPitt()

        Try

            If Me.grdPittogrammi.Rows.Count < 1 Then Exit Sub

            If Not Me.grdPittogrammi.ActiveRow Is Nothing Then
                AppStato.ptId = CInt(Me.grdPittogrammi.ActiveRow.Cells("ptId").Value)
            Else
                Exit Sub
            End If

            Dim MBox As MessageBoxButtons = MessageBoxButtons.YesNo
            ' Button2 (No) is the default, so pressing Enter does not delete.
            Dim Risposta As DialogResult = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", _
                        AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                        MBox, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Risposta = DialogResult.Yes Then

                ' If no row has this id, FindByptId gives Nothing. Delete then throws, and the
                ' catch below shows the error.
                Dim rigaPittogramma As DataRow = dlSalvataggio.dsSalvataggio.Pittogrammi.FindByptId(AppStato.ptId)
                rigaPittogramma.Delete()
                ' The row is marked deleted first and then handed to AggiornaORipristina together
                ' with the table's data adapter.
                ClassMain.AggiornaORipristina(dlSalvataggio.daPittogrammi, dlSalvataggio.dsSalvataggio.Pittogrammi, rigaPittogramma)
                ' AcceptChanges afterwards removes the deleted row from the table for good, so the
                ' grid no longer shows it.
                dlSalvataggio.dsSalvataggio.Pittogrammi.AcceptChanges()
                ' A value of 0 tells SelezionaRigaPitt not to select any row.
                AppStato.ptId = 0

            End If

        Catch ex As Exception

            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub SelezionaRigaPitt(ByVal ptId As Integer)

        Try

            If Me.grdPittogrammi.Rows.Count < 1 Then Exit Sub
            If ptId < 0 Then
                'nuovo non deve posizionarsi su nessuna riga
            End If

            If ptId = 0 Then
                'eliminazione non deve posizionarsi su nessuna riga
            End If

            ' Walks every row but checks only top-level (band 0) rows. The loop does not stop at a
            ' match, so if ids repeat, the last match becomes the active row. Any exception ends
            ' the search with no message.
            If ptId > 0 Then
                Dim row As Infragistics.Win.UltraWinGrid.UltraGridRow
                For i As Integer = 0 To Me.grdPittogrammi.Rows.Count - 1
                    row = Me.grdPittogrammi.Rows(i)
                    If row.Band.Index = 0 Then
                        If CInt(row.Cells("ptId").Value) = ptId Then
                            Me.grdPittogrammi.ActiveRow = row
                            row.Selected = True
                        End If
                    End If
                Next
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub autoSizeRigaPitt()
        Try
            ' Fits the active row's height to its content.
            Me.grdPittogrammi.ActiveRow.PerformAutoSize()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub grdPittogrammi_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdPittogrammi.AfterRowActivate
        ' Keeps the selection in step with activation, so a row activated from code or the
        ' keyboard also shows as selected.
        Me.grdPittogrammi.ActiveRow.Selected = True
    End Sub

    Private Sub grdPittogrammi_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdPittogrammi.DoubleClickRow
        ' A double-click acts the same as the edit button, on the row just made active.
        ModificaPitt()
    End Sub

    Private Sub Anteprima()

        Try

            If Me.grdPittogrammi.Rows.Count < 1 Then Exit Sub

            If Not Me.grdPittogrammi.ActiveRow Is Nothing Then
                ' The preview dialog reads eleAnteprimaImmagine. The file name is cleared and only
                ' the folder path from the row's ptLink cell is set.
                eleAnteprimaImmagine.aiFile = ""
                'salvo il Percorso di dove si trova l'immagine
                eleAnteprimaImmagine.aiPercorso = Me.grdPittogrammi.ActiveRow.Cells("ptLink").Value.ToString
            Else
                Exit Sub
            End If

            Using frmAnteprimaImmagini As New FrmAnteprimaImmagini
                frmAnteprimaImmagini.ShowDialog()
            End Using

        Catch ex As Exception

            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

#End Region

End Class
