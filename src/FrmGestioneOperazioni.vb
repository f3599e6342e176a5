''' <summary>
''' Lists the Operazioni table of the shared dataset in a grid, and lets the user create, edit or
''' delete its rows from the toolbar or by double-clicking. Create and edit open a modal
''' FrmOperazioni, pass it the row key through AppStato.opId, then rebind the grid and autosize the
''' active row. Create also reads AppStato.opId back afterwards to pick the row to select. Delete
''' asks for confirmation, deletes the DataRow, passes it to ClassMain.AggiornaORipristina with the
''' table adapter, then accepts the table's changes.
''' </summary>
Public Class FrmGestioneOperazioni
    Inherits System.Windows.Forms.Form

    Private Sub btnChiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChiudi.Click

        Me.Close()

    End Sub


    'Redimensiona la form, all'apertura, in base ai valori memorizzati nelle preferenze di window
    'e la posiziona secondo gli stessi criteri
    Private Sub FrmGestioneOperazioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Recupera parametri per dimensione e posizione della form
        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200)
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)
        ' Position is computed after width and height are assigned, because PosizioneFormOriz and
        ' PosizioneFormVert take the new size as input.
        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)

        ' Recupera ed imposta Font della Form
        Dim appFont As Font
        appFont = CreaFontdaPreferenze()
        Me.grdOperazioni.Font = appFont

        Call MostraOperazioni()

    End Sub

    Private Sub MostraOperazioni()
        Me.grdOperazioni.DataSource = dlSalvataggio.dsSalvataggio.Operazioni
    End Sub
    Private Sub tbarOperazioni_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarOperazioni.ButtonClick
        ' Dispatch uses each button's Tag string, so a button whose Tag matches none of these
        ' cases does nothing.
        Select Case e.Button.Tag
            Case "btnNuovoOperazioni"
                Call NuovoOperazioni()
            Case "btnModificaOperazioni"
                Call ModificaOperazioni()
            Case "btnEliminaOperazioni"
                Call EliminaOperazioni()
        End Select
    End Sub

    Private Sub NuovoOperazioni()
        Try
            ' A value of -1 marks a new record for FrmOperazioni. AppStato.opId is read again
            ' after the dialog closes, so whatever id it then holds decides which row gets
            ' selected.
            AppStato.opId = -1
            Dim frmOp As New FrmOperazioni
            frmOp.ShowDialog()
            ' Rebinding makes the grid reflect rows the dialog may have added to the shared table.
            ' Any exception in this sequence is caught and ignored.
            Me.grdOperazioni.DataSource = dlSalvataggio.dsSalvataggio.Operazioni
            Call SelezionaRigaOperazioni(AppStato.opId)
            Call autoSizeRigaOperazioni()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ModificaOperazioni()
        Try
            ' With an empty grid or no active row there is nothing to edit, so the dialog is never
            ' opened.
            If Me.grdOperazioni.Rows.Count < 1 Then Exit Sub
            If Me.grdOperazioni.ActiveRow IsNot Nothing Then
                ' The active row's key goes through shared state because FrmOperazioni is created
                ' with no arguments.
                AppStato.opId = CInt(Me.grdOperazioni.ActiveRow.Cells("opId").Value)
            Else
                Exit Sub
            End If
            Dim frmOp As New FrmOperazioni
            frmOp.ShowDialog()
            Me.grdOperazioni.DataSource = dlSalvataggio.dsSalvataggio.Operazioni
            Call autoSizeRigaOperazioni()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EliminaOperazioni()
        Dim dialogEliminaOper As DialogResult
        Dim buttonMsgDlg As MessageBoxButtons
        Try
            If Me.grdOperazioni.Rows.Count < 1 Then
                Exit Sub
            End If
            If Me.grdOperazioni.ActiveRow IsNot Nothing Then
                AppStato.opId = CInt(Me.grdOperazioni.ActiveRow.Cells("opId").Value)
            Else
                Exit Sub
            End If
            buttonMsgDlg = MessageBoxButtons.YesNo

            ' Button2 is the default, so pressing Enter answers No and keeps the row.
            dialogEliminaOper = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", AppPreImpostazioni.nomeApplicazioneVisualizzazione, buttonMsgDlg, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If dialogEliminaOper = DialogResult.Yes Then
                ' FindByopId looks the row up by primary key in the typed table, using the id
                ' taken from the active grid row.
                Dim rigaOperazione As DataRow = dlSalvataggio.dsSalvataggio.Operazioni.FindByopId(AppStato.opId)
                rigaOperazione.Delete()
                ClassMain.AggiornaORipristina(dlSalvataggio.daOperazioni, dlSalvataggio.dsSalvataggio.Operazioni, rigaOperazione)
                ' AcceptChanges runs after the adapter call, which removes the deleted row from
                ' the table for good.
                dlSalvataggio.dsSalvataggio.Operazioni.AcceptChanges()
                ' Resetting to 0 leaves no operation current after a delete.
                AppStato.opId = 0
            End If

        Catch ex As Exception
            ' Unlike create and edit, failures here are reported to the user, with the full
            ' exception text.
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub SelezionaRigaOperazioni(ByVal opId As Integer)
        Try
            If Me.grdOperazioni.Rows.Count < 1 Then
                Exit Sub
            End If
            ' Ids of 0 or less, such as the -1 new-record marker, skip the search, so nothing is
            ' selected.
            If opId > 0 Then
                Dim r As Infragistics.Win.UltraWinGrid.UltraGridRow
                For iRow As Integer = 0 To Me.grdOperazioni.Rows.Count - 1
                    r = Me.grdOperazioni.Rows(iRow)
                    ' Only top-band rows are compared. The loop does not stop at a match, so with
                    ' duplicate ids the last one becomes active.
                    If r.Band.Index = 0 Then
                        If CInt(r.Cells("opId").Value) = opId Then
                            Me.grdOperazioni.ActiveRow = r
                            r.Selected = True
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub autoSizeRigaOperazioni()
        Try
            ' If there is no active row, the exception raised here is caught and the resize is
            ' skipped.
            Me.grdOperazioni.ActiveRow.PerformAutoSize()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Selecting each row as it becomes active keeps the highlighted row and ActiveRow in step,
    ''' which edit and delete rely on.
    ''' </summary>
    Private Sub grdOperazioni_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdOperazioni.AfterRowActivate

        'Imposta la riga attiva
        '=======================================
        Me.grdOperazioni.ActiveRow.Selected = True

    End Sub
    Private Sub grdOperazioni_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdOperazioni.DoubleClickRow

        ' A double-click takes the same path as the edit button, so the same empty-grid and
        ' no-active-row checks apply.
        Call ModificaOperazioni()

    End Sub

    Private Sub utcOperazioni_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcOperazioni.SelectedTabChanged
    End Sub

End Class
