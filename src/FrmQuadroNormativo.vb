''' <summary>
''' Shows three grids (norms, directives and dispositions) bound to tables of the shared dataset in
''' ClassMain.dlSalvataggio, and lets the user add, edit, delete or pick from an archive in each.
''' Each grid's toolbar button Tag picks one of four actions, and the same pattern repeats for the
''' three tables. The dialogs take no constructor arguments; the row id travels through
''' ClassMain.AppStato (norId, dirId, disId), set to -1 before a new record and 0 before an archive,
''' with -2 read back from an archive as a request to open the edit dialog. After a dialog closes,
''' the id left there drives reselection and row resizing.
''' </summary>
Public Class FrmQuadroNormativo

   Private Sub FrmQuadroNormativo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

      ' Size is restored from preferences before position, because the two positioning calls take
      ' the new Width and Height to compute Left and Top.
      Me.Width = ClassMain.ResizeFormOrizDaPreferenze(Me.Width, Me.MinimumSize.Width, Me.MaximumSize.Width, 200)
      Me.Height = ClassMain.ResizeFormVertDaPreferenze(Me.Height, Me.MinimumSize.Height, Me.MaximumSize.Height, 200)
      Me.Left = ClassMain.PosizioneFormOriz(Me.Left, Me.Width)
      Me.Top = ClassMain.PosizioneFormVert(Me.Top, Me.Height)

      ' One font object built from preferences is given to all three grids, so they share the same
      ' typeface and size.
      Dim MyFont As System.Drawing.Font
      MyFont = ClassMain.CreaFontdaPreferenze()
      Me.grdQuadroDirettive.Font = MyFont
      Me.grdQuadroDisposizioni.Font = MyFont
      Me.grdQuadroNormativo.Font = MyFont

      ' Binding happens after the fonts are set, so rows are first drawn with the preferred font.
      Me.MostraQuadroNormativo()

   End Sub

#Region " Private Function "


   ''' <summary>
   ''' Binds each grid straight to its dataset table, so the grids show changes that other forms
   ''' make to these same tables with no explicit refresh.
   ''' </summary>
   Private Sub MostraQuadroNormativo()

      Me.grdQuadroNormativo.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.Norme
      Me.grdQuadroDirettive.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.Direttive
      Me.grdQuadroDisposizioni.DataSource = ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni

   End Sub

#End Region

#Region " ToolBar "

   ''' <summary>
   ''' Dispatches on the button Tag, compared against string literals; a Tag matching no case does
   ''' nothing.
   ''' </summary>
   Private Sub tbarQuadroNormativo_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarQuadroNormativo.ButtonClick

      Select Case e.Button.Tag

         Case "btnNuovoQuadroNormativo"
            Call NuovoNorma()

         Case "btnModificaQuadroNormativo"
            Call ModificaNorma()

         Case "btnEliminaQuadroNormativo"
            Call EliminaNorma()

         Case "btnArchivioQuadroNormativo"
            ' The archive action is the only one gated: when the demo check returns True the
            ' handler ends without opening the archive.
            If ClassMain.IsVersioneDemoConMessaggio() Then Exit Sub
            Call ArchivioNorme()

      End Select

   End Sub

   ''' <summary>
   ''' Same dispatch as the norms toolbar, applied to the directives table and its actions.
   ''' </summary>
   Private Sub tbarQuadroDirettive_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarQuadroDirettive.ButtonClick

      Select Case e.Button.Tag

         Case "btnNuovoQuadroDirettive"
            Call NuovoDirettiva()

         Case "btnModificaQuadroDirettive"
            Call ModificaDirettiva()

         Case "btnEliminaQuadroDirettive"
            Call EliminaDirettiva()

         Case "btnArchivioQuadroDirettive"
            If ClassMain.IsVersioneDemoConMessaggio() Then Exit Sub
            Call ArchivioDirettive()

      End Select

   End Sub

   ''' <summary>
   ''' Same dispatch as the norms toolbar, applied to the dispositions table and its actions.
   ''' </summary>
   Private Sub tbarQuadroDisposizioni_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarQuadroDisposizioni.ButtonClick

      Select Case e.Button.Tag

         Case "btnNuovoQuadroDisposizioni"
            Call NuovoDisposizione()

         Case "btnModificaQuadroDisposizioni"
            Call ModificaDisposizione()

         Case "btnEliminaQuadroDisposizioni"
            Call EliminaDisposizione()

         Case "btnArchivioQuadroDisposizioni"
            If ClassMain.IsVersioneDemoConMessaggio() Then Exit Sub
            Call ArchivioDisposizioni()

      End Select

   End Sub

#End Region

#Region " MenuToolBar "

   Private Sub NuovoNorma()

      Try

         ' -1 is the value in AppStato when the edit dialog opens for a new record.
         ClassMain.AppStato.norId = -1

         Dim frmEditQuadroNormativo As New FrmEditQuadroNormativo()
         frmEditQuadroNormativo.ShowDialog()
         frmEditQuadroNormativo.Dispose()

         ' Whatever id the dialog leaves in AppStato decides the reselection: a positive id
         ' activates the matching row, while -1 or 0 selects nothing and the resize then acts on
         ' whichever row is still active.
         Call SelezionaRigaQuadroNormativo(ClassMain.AppStato.norId)
         Call autoSizeRigaQuadroNormativo()

      Catch ex As Exception

      End Try

   End Sub

   Private Sub NuovoDirettiva()

      Try

         ' Same flow as NuovoNorma: -1 for a new directive, then reselect by the id left behind.
         ClassMain.AppStato.dirId = -1

         Dim frmEditQuadroDirettive As New FrmEditQuadroDirettive()
         frmEditQuadroDirettive.ShowDialog()
         frmEditQuadroDirettive.Dispose()

         Call SelezionaRigaQuadroDirettive(ClassMain.AppStato.dirId)
         Call autoSizeRigaQuadroDirettive()

      Catch ex As Exception

      End Try

   End Sub

   Private Sub NuovoDisposizione()

      Try

         ' Same flow as NuovoNorma: -1 for a new disposition, then reselect by the id left behind.
         ClassMain.AppStato.disId = -1

         Dim frmEditQuadroDisposizioni As New FrmEditQuadroDisposizioni()
         frmEditQuadroDisposizioni.ShowDialog()
         frmEditQuadroDisposizioni.Dispose()

         Call SelezionaRigaQuadroDisposizioni(ClassMain.AppStato.disId)
         Call autoSizeRigaQuadroDisposizioni()

      Catch ex As Exception

      End Try

   End Sub

   Private Sub ModificaNorma()

      Try

         ' An empty grid or no active row ends the method before AppStato is touched, so the
         ' dialog never opens with a stale id.
         If Me.grdQuadroNormativo.Rows.Count < 1 Then Exit Sub

         If Me.grdQuadroNormativo.ActiveRow IsNot Nothing Then
            ' The key column value of the active row is what the edit dialog receives through
            ' AppStato.
            ClassMain.AppStato.norId = CInt(Me.grdQuadroNormativo.ActiveRow.Cells.Item("norId").Value)
         Else
            Exit Sub
         End If

         Dim frmEditQuadroNormativo As New FrmEditQuadroNormativo()
         frmEditQuadroNormativo.ShowDialog()
         frmEditQuadroNormativo.Dispose()

         ' No reselection follows an edit: the row being edited stays active and only its height
         ' is refitted to the changed contents.
         Call autoSizeRigaQuadroNormativo()

      Catch ex As Exception

      End Try

   End Sub

   Private Sub ModificaDirettiva()

      Try

         If Me.grdQuadroDirettive.Rows.Count < 1 Then Exit Sub

         If Me.grdQuadroDirettive.ActiveRow IsNot Nothing Then
            ' Same as ModificaNorma, reading the dirId key column of the active directive row.
            ClassMain.AppStato.dirId = CInt(Me.grdQuadroDirettive.ActiveRow.Cells.Item("dirId").Value)
         Else
            Exit Sub
         End If

         Dim frmEditQuadroDirettive As New FrmEditQuadroDirettive()
         frmEditQuadroDirettive.ShowDialog()
         frmEditQuadroDirettive.Dispose()

         Call autoSizeRigaQuadroDirettive()

      Catch ex As Exception

      End Try

   End Sub

   Private Sub ModificaDisposizione()

      Try

         If Me.grdQuadroDisposizioni.Rows.Count < 1 Then Exit Sub

         If Me.grdQuadroDisposizioni.ActiveRow IsNot Nothing Then
            ' Same as ModificaNorma, reading the disId key column of the active disposition row.
            ClassMain.AppStato.disId = CInt(Me.grdQuadroDisposizioni.ActiveRow.Cells.Item("disId").Value)
         Else
            Exit Sub
         End If

         Dim frmEditQuadroDisposizioni As New FrmEditQuadroDisposizioni()
         frmEditQuadroDisposizioni.ShowDialog()
         frmEditQuadroDisposizioni.Dispose()

         Call autoSizeRigaQuadroDisposizioni()

      Catch ex As Exception

      End Try

   End Sub

   Private Sub EliminaNorma()

      Try

         If Me.grdQuadroNormativo.Rows.Count < 1 Then Exit Sub

         If Me.grdQuadroNormativo.ActiveRow IsNot Nothing Then
            ClassMain.AppStato.norId = CInt(Me.grdQuadroNormativo.ActiveRow.Cells.Item("norId").Value)
         Else
            Exit Sub
         End If

         Dim btnOptionButtons As MessageBoxButtons
         Dim Risposta As DialogResult
         btnOptionButtons = MessageBoxButtons.YesNo
         ' Button2 makes No the default, so pressing Enter does not delete.
         Risposta = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, btnOptionButtons, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
         If Risposta = DialogResult.Yes Then
            ' FindBynorId looks up the row by primary key in the dataset table; if no row matches,
            ' the Delete call below throws and the error box in the Catch shows it.
            Dim rigaNorma As DataRow = ClassMain.dlSalvataggio.dsSalvataggio.Norme.FindBynorId(ClassMain.AppStato.norId)
            ' Delete only marks the row as Deleted; the row stays in the table until its changes
            ' are accepted.
            rigaNorma.Delete()
            ' The adapter, table and marked row are passed together to
            ' ClassMain.AggiornaORipristina, which runs before AcceptChanges so the row is still
            ' in its Deleted state when handled there.
            ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daNorme, ClassMain.dlSalvataggio.dsSalvataggio.Norme, rigaNorma)
            ' AcceptChanges takes the Deleted row out of the table, and the bound grid drops it.
            ClassMain.dlSalvataggio.dsSalvataggio.Norme.AcceptChanges()
            ' Resets the shared id to 0 so that no later step takes the removed row as current.
            ClassMain.AppStato.norId = 0
         End If


      Catch ex As Exception
         ' Unlike the add, edit and archive actions, deletion failures are reported, showing the
         ' full exception text.
         MessageBox.Show(ex.ToString(), ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
      End Try

   End Sub

   Private Sub EliminaDirettiva()

      Try

         If Me.grdQuadroDirettive.Rows.Count < 1 Then Exit Sub

         If Me.grdQuadroDirettive.ActiveRow IsNot Nothing Then
            ClassMain.AppStato.dirId = CInt(Me.grdQuadroDirettive.ActiveRow.Cells.Item("dirId").Value)
         Else
            Exit Sub
         End If

         Dim btnOptionButtons As MessageBoxButtons
         Dim Risposta As DialogResult
         btnOptionButtons = MessageBoxButtons.YesNo
         Risposta = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, btnOptionButtons, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
         If Risposta = DialogResult.Yes Then
            ' Same sequence as EliminaNorma on the directives table and adapter.
            Dim rigaDirettiva As DataRow = ClassMain.dlSalvataggio.dsSalvataggio.Direttive.FindBydirId(ClassMain.AppStato.dirId)
            rigaDirettiva.Delete()
            ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daDirettive, ClassMain.dlSalvataggio.dsSalvataggio.Direttive, rigaDirettiva)
            ClassMain.dlSalvataggio.dsSalvataggio.Direttive.AcceptChanges()
            ClassMain.AppStato.dirId = 0
         End If


      Catch ex As Exception
         MessageBox.Show(ex.ToString(), ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
      End Try

   End Sub

   Private Sub EliminaDisposizione()

      Try

         If Me.grdQuadroDisposizioni.Rows.Count < 1 Then Exit Sub

         If Me.grdQuadroDisposizioni.ActiveRow IsNot Nothing Then
            ClassMain.AppStato.disId = CInt(Me.grdQuadroDisposizioni.ActiveRow.Cells.Item("disId").Value)
         Else
            Exit Sub
         End If

         Dim btnOptionButtons As MessageBoxButtons
         Dim Risposta As DialogResult
         btnOptionButtons = MessageBoxButtons.YesNo
         Risposta = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, btnOptionButtons, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
         If Risposta = DialogResult.Yes Then
            ' Same sequence as EliminaNorma on the dispositions table and adapter.
            Dim rigaDisposizione As DataRow = ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.FindBydisId(ClassMain.AppStato.disId)
            rigaDisposizione.Delete()
            ClassMain.AggiornaORipristina(ClassMain.dlSalvataggio.daDisposizioni, ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni, rigaDisposizione)
            ClassMain.dlSalvataggio.dsSalvataggio.Disposizioni.AcceptChanges()
            ClassMain.AppStato.disId = 0
         End If


      Catch ex As Exception
         MessageBox.Show(ex.ToString(), ClassMain.AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
      End Try

   End Sub

   Private Sub ArchivioNorme()

      Try

         ' 0 is the value in AppStato when the archive dialog opens; any value other than -2
         ' afterwards ends the action with no further dialog.
         ClassMain.AppStato.norId = 0

         Dim frmArchivioNorme As New FrmArchivioNorme()
         frmArchivioNorme.ShowDialog()
         frmArchivioNorme.Dispose()

         ' -2 left by the archive dialog opens the edit dialog, which then sees -2 in AppStato
         ' rather than -1 or a row id.
         If ClassMain.AppStato.norId = -2 Then

            Dim frmEditQuadroNormativo As New FrmEditQuadroNormativo()
            frmEditQuadroNormativo.ShowDialog()
            frmEditQuadroNormativo.Dispose()

            ' As after a new record, a positive id left by the edit dialog activates that row; a
            ' negative one selects nothing.
            Call SelezionaRigaQuadroNormativo(ClassMain.AppStato.norId)
            Call autoSizeRigaQuadroNormativo()

         End If

      Catch ex As Exception

      End Try

   End Sub

   Private Sub ArchivioDirettive()

      Try

         ' Same flow as ArchivioNorme for directives: 0 before the archive, -2 afterwards opens
         ' the edit dialog.
         ClassMain.AppStato.dirId = 0

         Dim frmArchivioDirettive As New FrmArchivioDirettive()
         frmArchivioDirettive.ShowDialog()
         frmArchivioDirettive.Dispose()

         If ClassMain.AppStato.dirId = -2 Then

            Dim frmEditQuadroDirettive As New FrmEditQuadroDirettive()
            frmEditQuadroDirettive.ShowDialog()
            frmEditQuadroDirettive.Dispose()

            Call SelezionaRigaQuadroDirettive(ClassMain.AppStato.dirId)
            Call autoSizeRigaQuadroDirettive()

         End If

      Catch ex As Exception

      End Try

   End Sub

   Private Sub ArchivioDisposizioni()

      Try

         ' Same flow as ArchivioNorme for dispositions: 0 before the archive, -2 afterwards opens
         ' the edit dialog.
         ClassMain.AppStato.disId = 0

         Dim frmArchivioDisposizioni As New FrmArchivioDisposizioni()
         frmArchivioDisposizioni.ShowDialog()
         frmArchivioDisposizioni.Dispose()

         If ClassMain.AppStato.disId = -2 Then

            Dim frmEditQuadroDisposizioni As New FrmEditQuadroDisposizioni()
            frmEditQuadroDisposizioni.ShowDialog()
            frmEditQuadroDisposizioni.Dispose()

            Call SelezionaRigaQuadroDisposizioni(ClassMain.AppStato.disId)
            Call autoSizeRigaQuadroDisposizioni()

         End If

      Catch ex As Exception

      End Try

   End Sub

#End Region

   ''' <summary>
   ''' Activates and selects the grid row whose norId equals the argument; zero or negative ids
   ''' leave the selection unchanged.
   ''' </summary>
   Private Sub SelezionaRigaQuadroNormativo(ByVal norId As Integer)
      Try

         If Me.grdQuadroNormativo.Rows.Count < 1 Then Exit Sub

         If norId < 0 Then
            ' la riga è stata cancellata

         ElseIf norId = 0 Then

         ElseIf norId > 0 Then

            ' seleziona la riga appena inserita
            Dim Riga As Infragistics.Win.UltraWinGrid.UltraGridRow
            ' The loop has no exit on a match, so with duplicate ids the last match ends up
            ' active; e.g. for norId 7 over rows with ids 3, 7, 9, only the second row is
            ' activated.
            For i As Integer = 0 To Me.grdQuadroNormativo.Rows.Count - 1
               Riga = Me.grdQuadroNormativo.Rows(i)
               ' Only rows of the top band (index 0) are compared against the id.
               If Riga.Band.Index = 0 Then
                  ' CInt throws on a value it cannot convert, such as DBNull; the Catch then
                  ' silently ends the scan at that row.
                  If CInt(Riga.Cells.Item("norId").Value) = norId Then
                     Me.grdQuadroNormativo.ActiveRow = Riga
                     Riga.Selected = True
                  End If
               End If
            Next

         End If

      Catch ex As Exception

      End Try
   End Sub

   ''' <summary>
   ''' Same search as SelezionaRigaQuadroNormativo, matched on the dirId column.
   ''' </summary>
   Private Sub SelezionaRigaQuadroDirettive(ByVal dirId As Integer)
      Try

         If Me.grdQuadroDirettive.Rows.Count < 1 Then Exit Sub

         If dirId < 0 Then
            ' la riga è stata cancellata

         ElseIf dirId = 0 Then

         ElseIf dirId > 0 Then

            ' seleziona la riga appena inserita
            Dim Riga As Infragistics.Win.UltraWinGrid.UltraGridRow
            For i As Integer = 0 To Me.grdQuadroDirettive.Rows.Count - 1
               Riga = Me.grdQuadroDirettive.Rows(i)
               If Riga.Band.Index = 0 Then
                  If CInt(Riga.Cells.Item("dirId").Value) = dirId Then
                     Me.grdQuadroDirettive.ActiveRow = Riga
                     Riga.Selected = True
                  End If
               End If
            Next

         End If

      Catch ex As Exception

      End Try
   End Sub

   ''' <summary>
   ''' Same search as SelezionaRigaQuadroNormativo, matched on the disId column.
   ''' </summary>
   Private Sub SelezionaRigaQuadroDisposizioni(ByVal disId As Integer)
      Try

         If Me.grdQuadroDisposizioni.Rows.Count < 1 Then Exit Sub

         If disId < 0 Then
            ' la riga è stata cancellata

         ElseIf disId = 0 Then

         ElseIf disId > 0 Then

            ' seleziona la riga appena inserita
            Dim Riga As Infragistics.Win.UltraWinGrid.UltraGridRow
            For i As Integer = 0 To Me.grdQuadroDisposizioni.Rows.Count - 1
               Riga = Me.grdQuadroDisposizioni.Rows(i)
               If Riga.Band.Index = 0 Then
                  If CInt(Riga.Cells.Item("disId").Value) = disId Then
                     Me.grdQuadroDisposizioni.ActiveRow = Riga
                     Riga.Selected = True
                  End If
               End If
            Next

         End If

      Catch ex As Exception

      End Try
   End Sub

   ''' <summary>
   ''' Refits the active row's height to its contents; with no active row the call throws and the
   ''' Catch makes it a no-op.
   ''' </summary>
   Private Sub autoSizeRigaQuadroNormativo()
      Try
         Me.grdQuadroNormativo.ActiveRow.PerformAutoSize()
      Catch ex As Exception
      End Try
   End Sub

   ''' <summary>
   ''' Same as autoSizeRigaQuadroNormativo for the directives grid.
   ''' </summary>
   Private Sub autoSizeRigaQuadroDirettive()
      Try
         Me.grdQuadroDirettive.ActiveRow.PerformAutoSize()
      Catch ex As Exception
      End Try
   End Sub

   ''' <summary>
   ''' Same as autoSizeRigaQuadroNormativo for the dispositions grid.
   ''' </summary>
   Private Sub autoSizeRigaQuadroDisposizioni()
      Try
         Me.grdQuadroDisposizioni.ActiveRow.PerformAutoSize()
      Catch ex As Exception
      End Try
   End Sub

   ''' <summary>
   ''' Keeps the highlighted selection on the active row, which is the row that edit and delete read
   ''' their id from.
   ''' </summary>
   Private Sub grdQuadroNormativo_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdQuadroNormativo.AfterRowActivate
      Me.grdQuadroNormativo.ActiveRow.Selected = True
   End Sub

   ''' <summary>
   ''' Same selection sync for the directives grid.
   ''' </summary>
   Private Sub grdQuadroDirettive_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdQuadroDirettive.AfterRowActivate
      Me.grdQuadroDirettive.ActiveRow.Selected = True
   End Sub

   ''' <summary>
   ''' Same selection sync for the dispositions grid.
   ''' </summary>
   Private Sub grdQuadroDisposizioni_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdQuadroDisposizioni.AfterRowActivate
      Me.grdQuadroDisposizioni.ActiveRow.Selected = True
   End Sub

   ''' <summary>
   ''' A double-click edits the active row just like the toolbar edit button.
   ''' </summary>
   Private Sub grdQuadroNormativo_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdQuadroNormativo.DoubleClickRow
      Call ModificaNorma()
   End Sub

   ''' <summary>
   ''' A double-click edits the active directive just like the toolbar edit button.
   ''' </summary>
   Private Sub grdQuadroDirettive_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdQuadroDirettive.DoubleClickRow
      Call ModificaDirettiva()
   End Sub

   ''' <summary>
   ''' A double-click edits the active disposition just like the toolbar edit button.
   ''' </summary>
   Private Sub grdQuadroDisposizioni_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdQuadroDisposizioni.DoubleClickRow
      Call ModificaDisposizione()
   End Sub

   Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
      Me.Close()
   End Sub

End Class
