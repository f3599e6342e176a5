Option Explicit On

Public Class FrmToDo

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent

    End Sub

    ''' <summary>
    ''' Width and height are set before Left and Top because the position helpers take the final
    ''' size as input.
    ''' </summary>
    Private Sub FrmToDo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Imposta la larghezza della form in base alle preferenze
        Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200)
        'Imposta l'altezza della form in base alle preferenze
        Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)


        'Imposta la posizione orizzontale della form 
        Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
        'Imposta la posizione verticale della form 
        Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

        Dim fontApp As Font
        fontApp = ClassMain.CreaFontdaPreferenze()
        Me.grdToDo.Font = fontApp

        Call MostraToDoList()

    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click

        Me.Close()

    End Sub

    Private Sub MostraToDoList()

        ' Binding to the shared table itself means rows added or changed by the editor appear in
        ' the grid without rebinding.
        Me.grdToDo.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.ToDo

    End Sub

    Private Sub tbarToDo_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarToDo.ButtonClick

        Dim btn As ToolBarButton = e.Button

        ' The Tag is compared as a string, and a button whose Tag matches no case does nothing.
        Select Case btn.Tag

            Case "btnNuovoToDo"
                NuovoToDo()
            Case "btnModificaToDo"
                ModificaToDo()
            Case "btnEliminaToDo"
                EliminaToDo()
            Case "btnSvuotaToDo"
                SvuotaToDo()

        End Select

    End Sub

    Private Sub NuovoToDo()

        Try
            ' Setting -1 before opening the editor is how a new record is told apart from an edit,
            ' which passes a real id.
            ClassMain.AppStato.tdlId = -1
            Dim frmEdit As FrmEditToDo
            frmEdit = New FrmEditToDo()
            frmEdit.ShowDialog()
            frmEdit.Dispose()

            ' The id left in AppStato.tdlId after the dialog is used to find the new row: if it is
            ' 12, the row with tdlId 12 is activated; if it is still -1 or 0, nothing is selected.
            SelezionaRigaTodo(ClassMain.AppStato.tdlId)

            ' Resizes whatever row is now active; when none is active the error is swallowed
            ' inside the helper.
            Call autoSizeRigaToDo()

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub ModificaToDo()

        Try

            ' Editing needs both a non-empty grid and an active row; otherwise it returns silently
            ' without opening the editor.
            If Me.grdToDo.Rows.Count < 1 Then Exit Sub
            If Not (Me.grdToDo.ActiveRow Is Nothing) Then
                ClassMain.AppStato.tdlId = CType(Me.grdToDo.ActiveRow.Cells("tdlId").Value, Integer)
            Else
                Exit Sub
            End If

            Dim frmEdit As FrmEditToDo
            frmEdit = New FrmEditToDo()
            frmEdit.ShowDialog()
            frmEdit.Dispose()

            Call autoSizeRigaToDo()

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub EliminaToDo()

        Try

            If Me.grdToDo.Rows.Count < 1 Then Exit Sub
            If Not (Me.grdToDo.ActiveRow Is Nothing) Then
                ClassMain.AppStato.tdlId = CType(Me.grdToDo.ActiveRow.Cells("tdlId").Value, Integer)
            Else
                Exit Sub
            End If

            Dim buttons As MessageBoxButtons
            Dim result As DialogResult

            buttons = MessageBoxButtons.YesNo
            result = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, buttons, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If result = DialogResult.Yes Then

                Dim rigaToDo As DataRow = ClassMain.dlSalvataggio.dsSalvataggio.ToDo.FindBytdlId(ClassMain.AppStato.tdlId)
                ' The row is marked deleted before being handed to AggiornaORipristina, so the
                ' pending deletion is what that call receives along with the adapter and table.
                rigaToDo.Delete()
                ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daToDo, ClassMain.dlSalvataggio.dsSalvataggio.ToDo, rigaToDo)
                ' AcceptChanges afterwards commits the local state, removing the deleted row from
                ' the table and therefore from the grid.
                ClassMain.dlSalvataggio.dsSalvataggio.ToDo.AcceptChanges()
                ClassMain.AppStato.tdlId = 0

            End If

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub SvuotaToDo()

        Try

            If Me.grdToDo.Rows.Count < 1 Then Exit Sub

            Dim buttons As MessageBoxButtons
            Dim result As DialogResult

            buttons = MessageBoxButtons.YesNo
            result = MessageBox.Show(Me, "Svuotare la tabella?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, buttons, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If result = DialogResult.Yes Then

                ' Row 0 is taken each time because a deleted row drops out of the bound view, so
                ' the count shrinks by one per pass until the grid is empty.
                While Me.grdToDo.Rows.Count > 0

                    With Me.grdToDo.Rows(0)

                        ClassMain.AppStato.tdlId = CType(.Cells("tdlId").Value, Integer)
                        ClassMain.dlSalvataggio.dsSalvataggio.ToDo.FindBytdlId(ClassMain.AppStato.tdlId).Delete()

                    End With

                End While

                ' All pending deletions are sent to the database in one adapter Update, and only
                ' then accepted locally.
                ClassMain.dlSalvataggio.daToDo.Update(ClassMain.dlSalvataggio.dsSalvataggio.ToDo)
                ClassMain.dlSalvataggio.dsSalvataggio.ToDo.AcceptChanges()
                ClassMain.AppStato.tdlId = 0

            End If

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.ToString, ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    ''' <summary>
    ''' Selects the top-level row whose tdlId matches; ids of zero or below are ignored, and any
    ''' error, such as a non-integer cell, is swallowed.
    ''' </summary>
    Private Sub SelezionaRigaTodo(ByVal tdlId As Integer)

        Try

            If Me.grdToDo.Rows.Count < 1 Then Exit Sub

            If tdlId > 0 Then

                Dim row As Infragistics.Win.UltraWinGrid.UltraGridRow
                Dim idx As Integer

                For idx = 0 To Me.grdToDo.Rows.Count - 1
                    row = Me.grdToDo.Rows(idx)
                    ' Only band 0 rows are checked, so rows from child bands never become active.
                    If row.Band.Index = 0 Then
                        If CType(row.Cells("tdlId").Value, Integer) = tdlId Then
                            Me.grdToDo.ActiveRow = row
                            row.Selected = True
                        End If
                    End If
                Next
            End If

        Catch ex As Exception

        End Try

    End Sub


    Private Sub autoSizeRigaToDo()

        Try

            Me.grdToDo.ActiveRow.PerformAutoSize()

        Catch ex As Exception

        End Try

    End Sub


    Private Sub grdToDo_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdToDo.AfterRowActivate

        ' Keeps selection in step with activation so the highlighted row is the one that edit and
        ' delete act on.
        Me.grdToDo.ActiveRow.Selected = True

    End Sub


    Private Sub grdToDo_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdToDo.DoubleClickRow

        ' A double-click does the same as the edit button, using the row the click just activated.
        Call ModificaToDo()

    End Sub
End Class
