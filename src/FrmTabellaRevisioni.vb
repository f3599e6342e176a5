' Shows the shared Revisioni table in a grid, with the form's size, position and font taken from
' user preferences when it loads. Toolbar buttons and row double-clicks lead to add, edit and
' delete. Add and edit pass the record id to the edit dialog through the shared AppStato.revId: -1
' for a new record, or the active row's id for an edit. After an add, the form reads that id back
' to select the row. Delete asks for confirmation, removes the row from both the dataset and the
' database, and reports any error in a message box.
Imports Infragistics.Win.UltraWinGrid

Public Class FrmTabellaRevisioni

  Private Sub btnChiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
    Me.Close()
  End Sub

  Private Sub FrmTabellaRevisioni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Width and height are fitted between MinimumSize and MaximumSize first, because the position
    ' calls below take the new size as input.
    Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200)
    Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)
    Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
    Me.Top = PosizioneFormVert(Me.Top, Me.Height)
    Dim fontGriglia As Font = CreaFontdaPreferenze()
    Me.grdTabellaRevisioni.Font = fontGriglia
    MostraTabellaRevisioni()
  End Sub

  Private Sub MostraTabellaRevisioni()
    ' The grid is bound to the shared DataTable itself, so rows added to or removed from that
    ' table appear without rebinding.
    Me.grdTabellaRevisioni.DataSource = dlSalvataggio.dsSalvataggio.Revisioni
  End Sub

  Private Sub tbarTabellaRevisioni_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarTabellaRevisioni.ButtonClick
    ' The action is chosen by the button's Tag string, so a button whose Tag matches none of these
    ' cases does nothing.
    Select Case e.Button.Tag
      Case "btnNuovoTabellaRevisioni"
        NuovoRevisione()
      Case "btnModificaTabellaRevisioni"
        ModificaRevisione()
      Case "btnEliminaTabellaRevisioni"
        EliminaRevisione()
    End Select
  End Sub

  Private Sub NuovoRevisione()
    Try
      ' After the dialog closes, revId is read back and passed to the selection routine, which
      ' acts only on values above zero. If it is still -1, nothing is selected.
      AppStato.revId = -1
      Dim FrmEdit As New FrmEditTabellaRevisioni()
      FrmEdit.ShowDialog()
      SelezionaRigaTabellaRevisioni(AppStato.revId)
      autoSizeRigaTabellaRevisioni()
    Catch ex As Exception
    End Try
  End Sub

  Private Sub ModificaRevisione()
    Try
      If Me.grdTabellaRevisioni.Rows.Count < 1 Then
        Return
      End If
      ' Editing needs an active row. Its revId cell is stored in AppStato.revId before the dialog
      ' opens.
      If (Me.grdTabellaRevisioni.ActiveRow IsNot Nothing) Then
        AppStato.revId = Me.grdTabellaRevisioni.ActiveRow.Cells("revId").Value
      Else
        Return
      End If
      Dim FrmEdit As New FrmEditTabellaRevisioni()
      FrmEdit.ShowDialog()
      autoSizeRigaTabellaRevisioni()
    Catch ex As Exception
    End Try
  End Sub

  Private Sub EliminaRevisione()
    Try
      If Me.grdTabellaRevisioni.Rows.Count < 1 Then
        Return
      End If
      If (Me.grdTabellaRevisioni.ActiveRow IsNot Nothing) Then
        AppStato.revId = Me.grdTabellaRevisioni.ActiveRow.Cells("revId").Value
      Else
        Return
      End If
      Dim bottoni As MessageBoxButtons = MessageBoxButtons.YesNo
      Dim dialog As DialogResult = MessageBox.Show(Me, _
        "Eliminare l'elemento selezionato?", _
        AppPreImpostazioni.nomeApplicazioneVisualizzazione, bottoni, _
        MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
      If (dialog = DialogResult.Yes) Then
        ' Delete only marks the row; Update then sends the delete to the database; AcceptChanges
        ' runs last, because calling it first would drop the marked row before Update could send
        ' it. If Update throws, the row is restored and the error is shown below.
        Dim rigaRevisione As DataRow = dlSalvataggio.dsSalvataggio.Revisioni.FindByrevId(AppStato.revId)
        rigaRevisione.Delete()
        ClassMain.AggiornaORipristina(dlSalvataggio.daRevisioni, dlSalvataggio.dsSalvataggio.Revisioni, rigaRevisione)
        dlSalvataggio.dsSalvataggio.Revisioni.AcceptChanges()

        ' Once the row is gone, the shared id is reset to 0.
        AppStato.revId = 0

      End If
    Catch ex As Exception
      ' The full exception text, including the stack trace, is shown.
      MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
      MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    End Try
  End Sub

  Private Sub SelezionaRigaTabellaRevisioni(ByVal revId As Integer)
    Try
      If Me.grdTabellaRevisioni.Rows.Count < 1 Then
        Exit Sub
      End If
      If revId < 0 Then
        ' caso particolare non possibile
      End If
      If revId = 0 Then
        ' caso particolare non possibile
      End If
      ' Every top-level row (band index 0) is checked, and the loop does not stop at a match. For
      ' example, with revId 5, the row whose revId cell is 5 becomes active and selected.
      If revId > 0 Then
        Dim band As UltraGridRow
        For i As Integer = 0 To Me.grdTabellaRevisioni.Rows.Count - 1
          band = Me.grdTabellaRevisioni.Rows(i)
          If band.Band.Index = 0 Then
            If CType(band.Cells("revId").Value, Integer) = revId Then
              Me.grdTabellaRevisioni.ActiveRow = band
              band.Selected = True
            End If
          End If
        Next
      End If
    Catch ex As Exception
    End Try
  End Sub

  Private Sub autoSizeRigaTabellaRevisioni()
    Try
      ' If there is no active row, the exception is caught and no resize happens.
      Me.grdTabellaRevisioni.ActiveRow.PerformAutoSize()
    Catch ex As Exception
    End Try
  End Sub

  Private Sub grdTabellaRevisioni_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdTabellaRevisioni.AfterRowActivate
    ' Keeps the selection on whichever row was just activated.
    Me.grdTabellaRevisioni.ActiveRow.Selected = True
  End Sub

  Private Sub grdTabellaRevisioni_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdTabellaRevisioni.DoubleClickRow
    ' A double-click follows the same path as the toolbar's edit button.
    ModificaRevisione()
  End Sub

End Class
