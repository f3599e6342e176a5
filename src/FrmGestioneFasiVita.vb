' Shows the shared FasiVita table in a grid and lets the user add, edit or delete its rows from a
' toolbar or by double-clicking a row. Adding and editing happen in a separate FrmFasiVita dialog.
' The row id travels through ClassMain.AppStato.fvId: it is set before the dialog opens and read
' again once a new-entry dialog closes, so the matching row can be selected. Deletions go through
' ClassMain.AggiornaORipristina and are then accepted on the table. The grid is rebound after each
' dialog closes.
Imports Infragistics.Win.UltraWinGrid

Public Class FrmGestioneFasiVita

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sizes and positions the form from the user preferences, applies the preference font to the
    ''' grid, and binds the grid last.
    ''' </summary>
    Private Sub FrmGestioneFasiVita_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Ridimensiona e riposiziona la form
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        ' Imposta il carattere del testo
        Dim fntFormCarattere As Font = ClassMain.CreaFontdaPreferenze()
        Me.grdFasiVita.Font = fntFormCarattere

        MostraFasiVita()

    End Sub

    Private Sub MostraFasiVita()
        ' Binds directly to the shared DataTable, so edits that the dialog makes to that table
        ' appear in the grid.
        Me.grdFasiVita.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.FasiVita
    End Sub


    Private Sub tbarFasiVita_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarFasiVita.ButtonClick
        ' Dispatches on the button's Tag string, and a tag that matches no case does nothing.
        Select Case e.Button.Tag
            Case "btnNuovoFasiVita"
                NuovoFasiVita()
            Case "btnModificaFasiVita"
                ModificaFasiVita()
            Case "btnEliminaFasiVita"
                EliminaFasiVita()
        End Select
    End Sub

    Private Sub NuovoFasiVita()
        Try

            ' -1 is the value set for a new entry. After the dialog, a positive fvId selects that
            ' row, while -1 or 0 selects nothing.
            ClassMain.AppStato.fvId = -1

            Dim frnNew As New FrmFasiVita
            frnNew.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
            ' explicitly here.
            frnNew.Dispose()

            With Me.grdFasiVita
                .DataSource = ClassMain.dlSalvataggio.dsSalvataggio.FasiVita
                SelezionaRigaFasiVita(ClassMain.AppStato.fvId)
                ' If there is no active row, the resulting error is swallowed inside
                ' autoSizeRigaFasiVita.
                autoSizeRigaFasiVita()
            End With

        Catch ex As Exception
            MessageBox.Show( _
                    ex.ToString, _
                    ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, _
                    MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub ModificaFasiVita()
        Try

            ' esco subito se non è possibile modificare
            If Me.grdFasiVita.Rows.Count < 1 Then Return

            With Me.grdFasiVita
                If Not .ActiveRow Is Nothing Then
                    ' Copies the active row's id into the shared state before the dialog opens. If
                    ' the cell cannot convert to Integer, the handler below shows the error.
                    ClassMain.AppStato.fvId = CInt(.ActiveRow.Cells("fvId").Value)
                Else
                    ' With rows present but none active, there is nothing to edit.
                    Exit Sub
                End If
            End With

            Dim frnEdit As New FrmFasiVita
            frnEdit.ShowDialog()
            frnEdit.Dispose()

            With Me.grdFasiVita
                .DataSource = ClassMain.dlSalvataggio.dsSalvataggio.FasiVita
                ' Unlike the new-entry path, no row is reselected after rebinding.
                autoSizeRigaFasiVita()
            End With

        Catch ex As Exception
            MessageBox.Show( _
                    ex.ToString, _
                    ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, _
                    MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub EliminaFasiVita()
        Try

            ' esco subito se non è possibile modificare
            If Me.grdFasiVita.Rows.Count < 1 Then Return

            With Me.grdFasiVita
                If Not .ActiveRow Is Nothing Then
                    ClassMain.AppStato.fvId = CInt(.ActiveRow.Cells("fvId").Value)
                Else
                    Exit Sub
                End If
            End With

            Dim btnAmmessi As MessageBoxButtons = MessageBoxButtons.YesNo

            Dim msgRis As DialogResult
            ' Button2 (No) is the default, so pressing Enter does not delete.
            msgRis = MessageBox.Show(Me, _
                                      "Eliminare l'elemento selezionato?", _
                                      ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                                      btnAmmessi, _
                                      MessageBoxIcon.Question, _
                                      MessageBoxDefaultButton.Button2)

            If msgRis = DialogResult.Yes Then

                Dim rigaFaseVita As DataRow = ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.FindByfvId(ClassMain.AppStato.fvId)
                ' Delete only marks the row as deleted. The adapter, table and marked row are then
                ' handed to ClassMain.AggiornaORipristina, and AcceptChanges afterwards removes
                ' deleted rows from the table and commits every row's pending state.
                rigaFaseVita.Delete()
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daFasiVita, ClassMain.dlSalvataggio.dsSalvataggio.FasiVita, rigaFaseVita)
                ClassMain.dlSalvataggio.dsSalvataggio.FasiVita.AcceptChanges()

                ' 0 falls into the branch of SelezionaRigaFasiVita that selects nothing.
                ClassMain.AppStato.fvId = 0

            End If

        Catch ex As Exception
            MessageBox.Show( _
                    ex.ToString, _
                    ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, _
                    MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub SelezionaRigaFasiVita(ByVal fvId As Integer)
        Try

            If Me.grdFasiVita.Rows.Count < 1 Then Return

            ' Only positive ids are searched, while negative or zero ids leave the current
            ' selection untouched. The loop scans top-level band rows without stopping, so with
            ' duplicate ids the last match ends up active. Any error is swallowed.
            If fvId < 0 Then
            ElseIf fvId = 0 Then
            ElseIf fvId > 0 Then

                Dim ri As UltraGridRow

                For ii As Integer = 0 To Me.grdFasiVita.Rows.Count - 1
                    ri = Me.grdFasiVita.Rows(ii)
                    If ri.Band.Index = 0 Then
                        If CInt(ri.Cells("fvId").Value) = fvId Then
                            Me.grdFasiVita.ActiveRow = ri
                            ri.Selected = True
                        End If
                    End If
                Next

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub autoSizeRigaFasiVita()
        Try
            Me.grdFasiVita.ActiveRow.PerformAutoSize()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdFasiVita_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdFasiVita.AfterRowActivate
        ' Keeps the activated row highlighted as selected.
        Me.grdFasiVita.ActiveRow.Selected = True
    End Sub

    Private Sub grdFasiVita_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdFasiVita.DoubleClickRow
        ' Double-clicking a row runs the same edit path as the toolbar's edit button.
        ModificaFasiVita()
    End Sub
End Class
