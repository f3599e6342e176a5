''' <summary>
''' Shows the Pittogrammi table of the shared dataset in a grid and lets the user add, edit, delete
''' and preview its rows from a toolbar, or edit a row by double-clicking it. Adding and editing
''' pass the row id to FrmPittogrammi through AppStato.ptId and show it modally. Afterwards they
''' rebind the grid and resize the active row. Adding also reselects the row whose id is left in
''' AppStato.ptId. Deletion marks the row deleted, hands it to ClassMain.AggiornaORipristina with
''' the Pittogrammi adapter, then accepts the table's changes. Preview passes the row's ptLink value
''' to FrmAnteprimaImmagini through eleAnteprimaImmagine.
''' </summary>
Public Class FrmGestionePittogrammi

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Me.Close()

    End Sub

    Private Sub FrmGestionePittogrammi_Load(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles MyBase.Load
        ' Size comes from saved preferences, bounded by the form's minimum and maximum sizes.
        ' Position is computed after both sizes are set, so it uses the new width and height.
        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200)
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)
        Me.Left = PosizioneFormOriz(Me.Left, Me.Width)
        Me.Top = PosizioneFormVert(Me.Top, Me.Height)
        Dim fntImpostazioni As Font
        fntImpostazioni = CreaFontdaPreferenze()
        grdPittogrammi.Font = fntImpostazioni

        MostraPittogrammi()

    End Sub


    Private Sub MostraPittogrammi()
        ' The grid is bound straight to the dataset table, so rows changed in the table appear in
        ' the grid.
        grdPittogrammi.DataSource = dlSalvataggio.dsSalvataggio.Pittogrammi
    End Sub


    Private Sub tbarPittogrammi_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarPittogrammi.ButtonClick
        Dim valoreTag As Object
        valoreTag = e.Button.Tag
        ' The tag is an Object compared with string constants. A button whose tag matches none of
        ' them does nothing.
        Select Case valoreTag
            Case "btnNuovoPittogrammi"
                NuovoPittogrammi()

            Case "btnModificaPittogrammi"
                ModificaPittogrammi()

            Case "btnEliminaPittogrammi"
                EliminaPittogrammi()
            Case "btnAnteprimaPittogrammi"
                AnteprimaArImmagini()
        End Select


    End Sub

    Private Sub NuovoPittogrammi()
        Try
            ' SelezionaRigaPittogrammi ignores ids of zero or less, so if the value is still -1
            ' after the dialog closes, no row gets selected.
            AppStato.ptId = -1
            Dim FrmPittogrammi As New FrmPittogrammi
            FrmPittogrammi.ShowDialog()
            FrmPittogrammi.Dispose()
            grdPittogrammi.DataSource = dlSalvataggio.dsSalvataggio.Pittogrammi
            SelezionaRigaPittogrammi(AppStato.ptId)
            autoSizeRigaPittogrammi()
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub AnteprimaArImmagini()
        Try
            ' An empty grid or a missing active row exits without opening the preview.
            If grdPittogrammi.Rows.Count < 1 Then Exit Sub
            ' acquisizione dati 
            If grdPittogrammi.ActiveRow IsNot Nothing Then
                eleAnteprimaImmagine.aiPercorso = grdPittogrammi.ActiveRow.Cells("ptLink").Value.ToString
            Else
                Exit Sub
            End If

            Dim FrmAnteprimaImmagini As New FrmAnteprimaImmagini
            FrmAnteprimaImmagini.ShowDialog()
        Catch ex As System.Exception
        End Try


    End Sub

    Private Sub ModificaPittogrammi()

        Try
            If grdPittogrammi.Rows.Count < 1 Then Exit Sub
            ' acquisizione dati
            If grdPittogrammi.ActiveRow IsNot Nothing Then
                ' The active row's id is the only thing passed to the dialog. Unlike adding, the
                ' row is not reselected afterwards.
                AppStato.ptId = grdPittogrammi.ActiveRow.Cells("ptId").Value
            Else
                Exit Sub
            End If
            Dim FrmPittogrammi As New FrmPittogrammi
            FrmPittogrammi.ShowDialog()
            FrmPittogrammi.Dispose()
            grdPittogrammi.DataSource = dlSalvataggio.dsSalvataggio.Pittogrammi
            autoSizeRigaPittogrammi()

        Catch ex As System.Exception
        End Try

    End Sub

    Private Sub EliminaPittogrammi()
        Try

            If grdPittogrammi.Rows.Count < 1 Then Exit Sub
            ' acquisizione dati 
            If grdPittogrammi.ActiveRow IsNot Nothing Then
                AppStato.ptId = grdPittogrammi.ActiveRow.Cells("ptId").Value
            Else
                Exit Sub
            End If


            Dim bottoni As MessageBoxButtons
            bottoni = MessageBoxButtons.YesNo

            ' Button2 makes No the default, so pressing Enter does not delete.
            Dim risposta As System.Windows.Forms.DialogResult = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", AppPreImpostazioni.nomeApplicazioneVisualizzazione, bottoni, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If risposta = Windows.Forms.DialogResult.Yes Then
                ' The row is found by its ptId key in the typed table. It is only marked deleted
                ' before being passed on with the adapter. AcceptChanges then commits every
                ' pending row state in the table. ptId is reset to 0 afterwards.
                Dim rigaPittogramma As DataRow = dlSalvataggio.dsSalvataggio.Pittogrammi.FindByptId(AppStato.ptId)
                rigaPittogramma.Delete()
                ClassMain.AggiornaORipristina(dlSalvataggio.daPittogrammi, dlSalvataggio.dsSalvataggio.Pittogrammi, rigaPittogramma)
                dlSalvataggio.dsSalvataggio.Pittogrammi.AcceptChanges()
                AppStato.ptId = 0
            End If

        Catch ex As System.Exception
            ' This is the only handler that reports an error to the user. The others swallow
            ' exceptions silently.
            MessageBox.Show(ex.ToString, AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub


    Private Sub SelezionaRigaPittogrammi(ByVal ptId As Integer)

        Try
            Dim rigaAttiva As Infragistics.Win.UltraWinGrid.UltraGridRow
            If grdPittogrammi.Rows.Count < 1 Then Exit Sub

            ' The loop checks every row of band 0. It keeps scanning after a match, so with
            ' duplicate ids the last match stays active.
            If ptId > 0 Then
                For indice As Integer = 0 To grdPittogrammi.Rows.Count - 1
                    rigaAttiva = grdPittogrammi.Rows(indice)
                    If rigaAttiva.Band.Index = 0 Then
                        If CInt(rigaAttiva.Cells("ptId").Value) = ptId Then
                            grdPittogrammi.ActiveRow = rigaAttiva
                            rigaAttiva.Selected = True
                        End If
                    End If
                Next

            End If

        Catch ex As System.Exception
        End Try

    End Sub

    Private Sub autoSizeRigaPittogrammi()

        ' If ActiveRow is Nothing, the call throws, and the empty Catch absorbs it.
        Try
            'assestamento righe
            grdPittogrammi.ActiveRow.PerformAutoSize()
        Catch ex As System.Exception
        End Try

    End Sub


    Private Sub grdPittogrammi_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdPittogrammi.AfterRowActivate
        ' Keeps the selection in step with activation, so the active row is also highlighted.
        grdPittogrammi.ActiveRow.Selected = True
    End Sub

    Private Sub grdPittogrammi_DoubleClickRow(ByVal sender As Object, _
                        ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdPittogrammi.DoubleClickRow
        ModificaPittogrammi()

    End Sub
End Class
