' Lists the zones table from the shared dataset in a grid and lets the user add, edit or delete
' zones, or open the cover-image editor, from toolbar buttons or a row double-click. Add and edit
' pass the zone id to the editing dialog through AppStato.gzId, with -1 meaning a new zone, then
' rebind the grid and resize the active row. Delete marks the row deleted, hands it with its
' adapter to ClassMain.AggiornaORipristina, then accepts changes and resets gzId to 0. A second
' tab previews the zone cover image named in the Copertine row keyed "copertina", and returning to
' the zones tab disposes that preview.
Option Explicit On 


Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTree


Public Class FrmZone

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    Private Sub FrmZone_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Width = ResizeFormOrizDaPreferenze(Me.Width, MinimumSize.Width, MaximumSize.Width, 200)
        Me.Height = ResizeFormVertDaPreferenze(Me.Height, MinimumSize.Height, MaximumSize.Height, 200)

        ' Position is computed after resizing, so it uses the new Width and Height.
        Me.Left = PosizioneFormOriz(Left, Width)
        Me.Top = PosizioneFormVert(Top, Height)

        Dim fDef As Font = CreaFontDaPreferenze()
        grdZone.Font = fDef

        MostraZone()

    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Me.Close()
    End Sub

    '****************************************************************
    '* Gestione della tabella delle zone
    '****************************************************************

#Region " Gestione della tabella delle zone "

    Private Sub MostraZone()
        ' The grid is bound straight to the in-memory GestioneZone table, so changes made by the
        ' dialogs show up without a separate reload.
        grdZone.DataSource = dlSalvataggio.dsSalvataggio.GestioneZone
    End Sub

    'processazione del click sui bottoni dell'elenco delle zone
    Private Sub tbarZone_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbarZone.ButtonClick
        ' Dispatch is on the button Tag, so these strings must match the tags set on the toolbar
        ' buttons; any other tag does nothing.
        Select Case e.Button.Tag
            Case "btnNuovoZone"
                NuovoZona()
            Case "btnModificaZone"
                ModificaZona()
            Case "btnEliminaZone"
                EliminaZona()
            Case "tbbZoneImm"
                ImmZona()
        End Select
    End Sub

    'Inserisce una nuova Zona
    Private Sub NuovoZona()
        Try
            ' -1 tells FrmGestioneZone to create a new zone; SelezionaRigaZona below only selects
            ' a row if the dialog leaves a positive id here.
            AppStato.gzId = -1
            Using frmGestioneZone As FrmGestioneZone = New FrmGestioneZone()
                frmGestioneZone.ShowDialog()
            End Using
            grdZone.DataSource = dlSalvataggio.dsSalvataggio.GestioneZone
            SelezionaRigaZona(AppStato.gzId)
            autoSizeRigaZona()
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    'Inserisce una copertina per una Zona
    Private Sub ImmZona()
        Try
            Dim frmEditImmZona As FrmEditImmZona = New FrmEditImmZona()
            frmEditImmZona.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    'Modifica la Zona selezionata
    Private Sub ModificaZona()
        Try
            ' With no rows or no active row the method returns before the dialog opens, leaving
            ' gzId unchanged.
            If grdZone.Rows.Count < 1 Then
                Exit Sub
            End If

            'testa il valore dello Zone-Tag sulla riga attivata
            If grdZone.ActiveRow IsNot Nothing Then
                AppStato.gzId = CInt(grdZone.ActiveRow.Cells("gzId").Value)
            Else
                Exit Sub
            End If

            Using frmGestioneZone As FrmGestioneZone = New FrmGestioneZone()
                frmGestioneZone.ShowDialog()
            End Using
            grdZone.DataSource = dlSalvataggio.dsSalvataggio.GestioneZone
            ' Unlike NuovoZona, the edited row is not reselected after rebinding.
            autoSizeRigaZona()
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub EliminaZona()
        Try
            If grdZone.Rows.Count < 1 Then
                Exit Sub
            End If

            'testa il valore dello Zone-Tag sulla riga attivata
            If grdZone.ActiveRow IsNot Nothing Then
                AppStato.gzId = CInt(grdZone.ActiveRow.Cells("gzId").Value)
            Else
                Exit Sub
            End If

            Dim frmButtons As MessageBoxButtons = MessageBoxButtons.YesNo
            ' Button2 makes No the default, so pressing Enter does not delete.
            Dim Dialog As DialogResult = MessageBox.Show(Me, "Eliminare l'elemento selezionato?", AppPreImpostazioni.nomeApplicazioneVisualizzazione, frmButtons, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                ' If no row has this id, FindBygzId returns Nothing and the Delete call throws,
                ' which the Catch reports in a message box.
                Dim rigaZona As DataRow = dlSalvataggio.dsSalvataggio.GestioneZone.FindBygzId(AppStato.gzId)
                ' The row is only marked Deleted here, so it is passed in that state to
                ' AggiornaORipristina; AcceptChanges afterwards removes it from the table.
                rigaZona.Delete()
                ClassMain.AggiornaORipristina(dlSalvataggio.daGestioneZone, dlSalvataggio.dsSalvataggio.GestioneZone, rigaZona)
                dlSalvataggio.dsSalvataggio.GestioneZone.AcceptChanges()
                ' 0 leaves no zone as current.
                AppStato.gzId = 0
            Else
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), AppPreImpostazioni.nomeApplicazioneVisualizzazione, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub


    ''' <summary>
    ''' Scans the grid rows for the given id, activating and selecting the matching one; ids of 0 or
    ''' less select nothing, and errors are ignored.
    ''' </summary>
    Private Sub SelezionaRigaZona(ByVal gzId As Integer)
        Try
            If grdZone.Rows.Count < 1 Then
                Exit Sub
            End If

            If gzId < 0 Then
            End If
            If gzId = 0 Then
            End If
            If gzId > 0 Then
                For i As Integer = 0 To grdZone.Rows.Count - 1
                    Dim rigaCorrente As UltraGridRow = grdZone.Rows(i)
                    ' Only band 0 rows carry the gzId cell being compared.
                    If rigaCorrente.Band.Index = 0 Then
                        If CInt(rigaCorrente.Cells("gzId").Value) = gzId Then
                            grdZone.ActiveRow = rigaCorrente
                            rigaCorrente.Selected = True
                        End If
                    End If
                Next
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' With no active row the call throws, and the empty Catch turns that into a no-op.
    ''' </summary>
    Private Sub autoSizeRigaZona()
        Try
            grdZone.ActiveRow.PerformAutoSize()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdZone_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdZone.AfterRowActivate
        ' Keeps the selection highlight in step with the row activated by keyboard, click or code.
        grdZone.ActiveRow.Selected = True
    End Sub

    Private Sub grdZone_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles grdZone.DoubleClickRow
        ModificaZona()
    End Sub

    Private Sub utcZone_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcZone.SelectedTabChanged
        If Not e.Tab Is Nothing Then
            If e.Tab.Key = "tabZone" Then
                ResetAnteprimaImmagine()
            End If

            ' The preview is reloaded each time its tab is entered, and released when the zones
            ' tab is shown again.
            If e.Tab.Key = "tabAnteprimaZone" Then
                AnteprimaImmagine()
            End If
        End If
        Exit Sub
    End Sub


    Private Sub ResetAnteprimaImmagine()
        Try
            If pbxAnteprima.Image IsNot Nothing Then
                ' The image is detached from the picture box before disposal, so the box never
                ' holds a disposed image.
                Dim vecchiaImmagine As Image = pbxAnteprima.Image
                pbxAnteprima.Image = Nothing
                vecchiaImmagine.Dispose()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub AnteprimaImmagine()
        Try
            AppStato.copertina = "copertina"
            ' Copertine is refilled from the database before each lookup, so the preview reflects
            ' the stored file name.
            dlSalvataggio.daCopertine.Fill(CType(dlSalvataggio.dsSalvataggio.Copertine, DataTable))
            Dim nomeFile As String
            Dim rigaCopertine As XSalvataggio.CopertineRow
            rigaCopertine = dlSalvataggio.dsSalvataggio.Copertine.FindBycopCodice(AppStato.copertina)
            If rigaCopertine IsNot Nothing Then
                nomeFile = rigaCopertine.immZoneFile
            Else
                nomeFile = ""
            End If

            ' With no matching row or an empty file name, the current preview is left as it is.
            If nomeFile <> "" Then
                Dim vecchiaImmagine As Image = pbxAnteprima.Image
                Using immFile As Image = Image.FromFile(nomeFile)
                    ' The file image is copied into a new Bitmap and then disposed, so the file is
                    ' not held open by the picture box.
                    pbxAnteprima.Image = New Bitmap(immFile)
                End Using
                ' The old image is disposed only after the new one is in place.
                If vecchiaImmagine IsNot Nothing Then
                    vecchiaImmagine.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
