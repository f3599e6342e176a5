''' <summary>
''' Shows the MisRischio table of the shared dataset in a grid and lets the user add, edit or delete
''' its rows from the toolbar or by double-clicking a row. The selected row's id is handed to the
''' FrmMisRischio dialog through the shared AppStato.mrId. After each modal dialog closes, the grid
''' is rebound to the same table. A deletion marks the row deleted, passes the adapter, table and
''' row to ClassMain.AggiornaORipristina, and then accepts the table's changes.
''' </summary>
Public Class FrmGestioneMisRischi


#Region " Codice generato da 'Progettazione struttura' "

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Me.Close()
    End Sub

#End Region

    Private Sub FrmGestioneMisRischi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim fntEdit As Font

        ' *******************************************************************************
        '   Dimensiona Form
        ' 
        Me.Width = CInt(ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200))
        Me.Height = CInt(ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200))
        Me.Left = CInt(PosizioneFormOriz(Me.Left, Me.Width))
        Me.Top = CInt(PosizioneFormVert(Me.Top, Me.Height))

        ' *******************************************************************************
        '   inizializza controlli 
        ' 
        fntEdit = CreaFontdaPreferenze()
        ' The preference font is applied to the grid before the data is bound.
        Me.grdMisRischi.Font = fntEdit

        ' *******************************************************************************
        '   elenco Misure Rischi
        ' 
        MostraMisRischi()

    End Sub

    Private Sub MostraMisRischi()
        Me.grdMisRischi.DataSource = dlSalvataggio.dsSalvataggio.MisRischio
    End Sub


    Private Sub tbarMisRischi_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarMisRischi.ButtonClick
        ' The button is identified by its Tag string, so a button whose Tag matches no case does
        ' nothing.
        Select Case e.Button.Tag

            Case "btnNuovoMisRischi"
                NuovoMisRischi()

            Case "btnModificaMisRischi"
                ModificaMisRischi()

            Case "btnEliminaMisRischi"
                EliminaMisRischi()

        End Select
    End Sub

#Region " Nuovo Tabella "

    Private Sub NuovoMisRischi()
        Try
            ' The value is read back after the dialog closes. SelezionaRigaMisRischi acts only on
            ' positive ids, so a row is selected only if the dialog has left a real id in
            ' AppStato.mrId.
            AppStato.mrId = -1
            Dim frm As New FrmMisRischio
            frm.ShowDialog()
            ' Rebinding after the modal dialog makes the grid show the changes made to the shared
            ' table.
            Me.grdMisRischi.DataSource = dlSalvataggio.dsSalvataggio.MisRischio
            SelezionaRigaMisRischi(AppStato.mrId)
            autoSizeRigaMisRischi()
        Catch Ecc As Exception
            MessageBox.Show(Ecc.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region

#Region " Modifica Tabella "
    Private Sub ModificaMisRischi()
        Try

            ' The grid must have rows and an active row. That row's mrId cell is the id that the
            ' edit dialog receives through AppStato.mrId.
            If Me.grdMisRischi.Rows.Count < 1 Then Exit Sub

            If Not Me.grdMisRischi.ActiveRow Is Nothing Then
                AppStato.mrId = CInt(Me.grdMisRischi.ActiveRow.Cells("mrId").Value)
            Else
                Exit Sub
            End If

            Dim frmMod As New FrmMisRischio
            frmMod.ShowDialog()
            Me.grdMisRischi.DataSource = dlSalvataggio.dsSalvataggio.MisRischio
            autoSizeRigaMisRischi()

        Catch Ecc As Exception
            MessageBox.Show(Ecc.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region

#Region " Elimina Tabella "
    Private Sub EliminaMisRischi()

        Try
            If Me.grdMisRischi.Rows.Count < 1 Then Exit Sub

            If Not Me.grdMisRischi.ActiveRow Is Nothing Then
                AppStato.mrId = CInt(Me.grdMisRischi.ActiveRow.Cells("mrId").Value)
            Else
                Exit Sub
            End If

            Dim msgbtn As MessageBoxButtons = MessageBoxButtons.YesNo
            Dim result As DialogResult
            ' The default button is No (Button2), so pressing Enter does not delete.
            result = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", AppPreImpostazioni.nomeApplicazioneVisualizzazione, msgbtn, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If result = DialogResult.Yes Then
                ' FindBymrId looks the row up by the mrId key.
                Dim rigaMisRischio As DataRow = dlSalvataggio.dsSalvataggio.MisRischio.FindBymrId(AppStato.mrId)
                ' Delete only marks the row. It is passed to AggiornaORipristina in that state,
                ' and AcceptChanges afterwards removes it from the in-memory table.
                rigaMisRischio.Delete()
                ClassMain.AggiornaORipristina(dlSalvataggio.daMisRischio, dlSalvataggio.dsSalvataggio.MisRischio, rigaMisRischio)
                dlSalvataggio.dsSalvataggio.MisRischio.AcceptChanges()
                ' Reset to 0 because the deleted id no longer refers to a row.
                AppStato.mrId = 0
            Else
                Exit Sub
            End If
        Catch Ecc As Exception
            MessageBox.Show(Ecc.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region

#Region " Selezione riga Tabella "
    ''' <summary>
    ''' Scans the top-level rows (band 0) for a matching mrId cell. For example, mrId 7 makes the
    ''' row whose cell holds 7 active and selected. The loop does not stop at the first match, so
    ''' with duplicate ids the last match stays active. Any exception is swallowed.
    ''' </summary>
    Private Sub SelezionaRigaMisRischi(ByVal mrId As Integer)
        Try
            Dim riga As Infragistics.Win.UltraWinGrid.UltraGridRow
            Dim i As Integer

            If Me.grdMisRischi.Rows.Count < 1 Then Exit Sub

            If mrId < 0 Then
            End If

            If mrId = 0 Then
            End If

            If mrId > 0 Then
                For i = 0 To Me.grdMisRischi.Rows.Count - 1
                    riga = Me.grdMisRischi.Rows(i)
                    If riga.Band.Index = 0 Then
                        If CInt(riga.Cells("mrId").Value) = mrId Then
                            Me.grdMisRischi.ActiveRow = riga
                            riga.Selected = True
                        End If
                    End If
                Next i
            End If

        Catch Ecc As Exception
        End Try
    End Sub

    Private Sub autoSizeRigaMisRischi()
        Try
            ' If there is no active row, the exception raised here is swallowed.
            Me.grdMisRischi.ActiveRow.PerformAutoSize()
        Catch Ecc As Exception
        End Try
    End Sub
#End Region

    Private Sub grdMisRischi_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdMisRischi.AfterRowActivate
        ' Activating a row, by click or keyboard, also selects it, so the highlight follows the
        ' active row.
        Me.grdMisRischi.ActiveRow.Selected = True
    End Sub

    Private Sub grdMisRischi_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdMisRischi.DoubleClickRow
        ' A double-click takes the same path as the edit toolbar button.
        ModificaMisRischi()
    End Sub


End Class
