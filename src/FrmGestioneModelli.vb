' Shows the Modelli table of the shared dataset in a grid and lets the user add, edit or delete
' entries. Toolbar buttons are matched by tag to the three actions, and a double-click on a row
' also opens the edit path. The chosen entry is passed to the FrmModelli dialog through the shared
' ClassMain.AppStato.moId value, which is set before the dialog opens: -1 for a new entry, or the
' active row's moId for an edit. After the dialog closes, the grid is rebound to the table and the
' active row is auto-sized.
Imports Infragistics.Win.UltraWinGrid
Public Class FrmGestioneModelli

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Close()
    End Sub

    Private Sub FrmGestioneModelli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Size comes first, because the position helpers below take the new Width and Height as
        ' input.
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, _
        200)
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, _
        200)
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        Dim cf As Font = ClassMain.CreaFontdaPreferenze()
        Me.grdModelli.Font = cf

        MostraModelli()
    End Sub

    Private Sub MostraModelli()
        Me.grdModelli.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.Modelli
    End Sub

    Private Sub tbarModelli_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarModelli.ButtonClick
        Dim KeyTag As Object = e.Button.Tag
        ' KeyTag is an Object compared late-bound with strings; a tag matching none of the three
        ' does nothing.
        If KeyTag = "btnNuovoModelli" Then
            NuovoModello()
        ElseIf KeyTag = "btnModificaModelli" Then
            ModificaModello()
        ElseIf KeyTag = "btnEliminaModelli" Then
            EliminaModello()
        End If
    End Sub


    Private Sub NuovoModello()
        ' Any exception below, including one raised by the dialog, is caught and ignored with no
        ' message.
        Try
            ' variabili 
            ClassMain.AppStato.moId = -1
            ' carico il form per le properties 
            Dim frm As New FrmModelli
            frm.ShowDialog()

            ' aggiorno la griglia degli interventi 
            Me.grdModelli.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.Modelli

            ' Selection only happens if moId is positive once the dialog returns; if it is still
            ' -1, SelezionaRigaModello returns at once.
            Me.SelezionaRigaModello(ClassMain.AppStato.moId)
            ' This relies on an active row existing; if there is none, the exception is caught
            ' inside autoSizeRigaModello.
            Me.autoSizeRigaModello()
        Catch ex As Exception
        End Try
    End Sub


    Private Sub ModificaModello()
        Try
            If Me.grdModelli.Rows.Count < 1 Then Return
            ' moId is only taken from the active row; with rows but no active row, the dialog is
            ' not opened.
            If Not Me.grdModelli.ActiveRow Is Nothing Then
                ClassMain.AppStato.moId = CInt(Me.grdModelli.ActiveRow.Cells("moId").Value)
            Else
                ' manipolare l'id faccio delle schifezze quindi blocco 
                Return
            End If

            ' carico il form per le properties 
            Dim frm As New FrmModelli
            frm.ShowDialog()

            ' aggiorno la griglia degli interventi 
            Me.grdModelli.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.Modelli
            Me.autoSizeRigaModello()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EliminaModello()
        Try
            If Me.grdModelli.Rows.Count < 1 Then Return
            If Not Me.grdModelli.ActiveRow Is Nothing Then
                ClassMain.AppStato.moId = CInt(Me.grdModelli.ActiveRow.Cells("moId").Value)
            Else
                Return
            End If
            ' Button2 is the default, so pressing Enter answers No and nothing is deleted.
            Dim cosaFare As MessageBoxButtons = MessageBoxButtons.YesNo
            Dim ris As DialogResult = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", _
            ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, cosaFare, MessageBoxIcon.Question, _
            MessageBoxDefaultButton.Button2)
            If ris = DialogResult.Yes Then
                ' Delete only marks the row, Update sends it to the database, then AcceptChanges
                ' drops it locally; if Update throws, the row is restored, AcceptChanges is skipped
                ' and the error is shown.
                Dim rigaModello As DataRow = ClassMain.dlSalvataggio.dsSalvataggio.Modelli.FindBymoId(ClassMain.AppStato.moId)
                ' If FindBymoId finds no row, this call throws, and the Catch below reports it.
                rigaModello.Delete()
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daModelli, ClassMain.dlSalvataggio.dsSalvataggio.Modelli, rigaModello)
                ClassMain.dlSalvataggio.dsSalvataggio.Modelli.AcceptChanges()
                ' Resetting to 0 leaves no current entry, and SelezionaRigaModello ignores that
                ' value.
                ClassMain.AppStato.moId = 0
            Else
                Return
            End If
        Catch ex As Exception
            ' The full exception text, stack trace included, is shown to the user.
            MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, _
            MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub SelezionaRigaModello(ByVal moId As Integer)
        Try
            Dim i As Integer
            Dim row As UltraGridRow
            If Me.grdModelli.Rows.Count < 1 Then Return
            ' Both -1 (new entry not picked up) and 0 (after a deletion) end here without a
            ' selection.
            If moId < 0 Then Return
            If moId = 0 Then Return
            If moId > 0 Then
                ' The loop does not stop at a match, so with duplicate ids the last matching
                ' band-0 row ends up active.
                For i = 0 To Me.grdModelli.Rows.Count - 1
                    row = Me.grdModelli.Rows(i)
                    ' devo controllare che sia della band 0??? si
                    If row.Band.Index = 0 Then
                        If CInt(row.Cells("moId").Value) = moId Then
                            Me.grdModelli.ActiveRow = row
                            row.Selected = True
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub autoSizeRigaModello()
        Try
            Me.grdModelli.ActiveRow.PerformAutoSize()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdModelli_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdModelli.AfterRowActivate
        ' Keeps selection in step with activation, so the active row is always highlighted.
        Me.grdModelli.ActiveRow.Selected = True
    End Sub

    Private Sub grdModelli_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdModelli.DoubleClickRow
        ' A double-click takes the same path as the toolbar edit button, reading the id from the
        ' row it just activated.
        Me.ModificaModello()
    End Sub

End Class
