Partial Class FrmZone
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageListFunzioni As System.Windows.Forms.ImageList
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelImmagini As System.Windows.Forms.Panel
    Friend WithEvents dsSalvataggio As CynoRo.XSalvataggio
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents utcZone As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents tbbZoneSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbZoneNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbZoneSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbZoneModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbZoneSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbZoneElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbarZone As System.Windows.Forms.ToolBar
    Friend WithEvents grdZone As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tbbZoneSep4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbZoneImm As System.Windows.Forms.ToolBarButton
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents pbxAnteprima As Infragistics.Win.UltraWinEditors.UltraPictureBox
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GestioneZone_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("GestioneZone", -1)
        Dim gzCodice_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("gzCodice")
        Dim gzDescrizione_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("gzDescrizione")
        Dim gzId_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("gzId")
        Dim gzNoteUtente_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("gzNoteUtente")
        Dim gzOrdine_Col As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("gzOrdine", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmZone))
        Dim tabZone As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim tabAnteprima As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelImmagini = New System.Windows.Forms.Panel()
        Me.grdZone = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.dsSalvataggio = New CynoRo.XSalvataggio()
        Me.tbarZone = New System.Windows.Forms.ToolBar()
        Me.tbbZoneSep1 = New System.Windows.Forms.ToolBarButton()
        Me.tbbZoneNuovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbZoneSep2 = New System.Windows.Forms.ToolBarButton()
        Me.tbbZoneModifica = New System.Windows.Forms.ToolBarButton()
        Me.tbbZoneSep3 = New System.Windows.Forms.ToolBarButton()
        Me.tbbZoneElimina = New System.Windows.Forms.ToolBarButton()
        Me.tbbZoneSep4 = New System.Windows.Forms.ToolBarButton()
        Me.tbbZoneImm = New System.Windows.Forms.ToolBarButton()
        Me.ImageListFunzioni = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.pbxAnteprima = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.utcZone = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.btnChiudi = New System.Windows.Forms.Button()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelImmagini.SuspendLayout()
        CType(Me.grdZone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.utcZone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcZone.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.PanelImmagini)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelImmagini
        '
        Me.PanelImmagini.Controls.Add(Me.grdZone)
        Me.PanelImmagini.Controls.Add(Me.tbarZone)
        Me.PanelImmagini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelImmagini.Location = New System.Drawing.Point(0, 0)
        Me.PanelImmagini.Name = "PanelImmagini"
        Me.PanelImmagini.Size = New System.Drawing.Size(588, 292)
        Me.PanelImmagini.TabIndex = 0
        '
        'grdZone
        '
        Me.grdZone.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdZone.DataSource = Me.dsSalvataggio.GestioneZone
        Me.grdZone.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        GestioneZone_Band0.AddButtonCaption = "Zone"

        gzCodice_Col.Header.Caption = "Codice"
        gzCodice_Col.Header.VisiblePosition = 1
        gzCodice_Col.Width = 231

        gzDescrizione_Col.Header.Caption = "Descrizione"
        gzDescrizione_Col.Header.VisiblePosition = 2
        gzDescrizione_Col.Width = 228

        gzId_Col.Header.VisiblePosition = 3
        gzId_Col.Hidden = True
        gzId_Col.Width = 85

        gzNoteUtente_Col.Header.Caption = "Note"
        gzNoteUtente_Col.Header.VisiblePosition = 4
        gzNoteUtente_Col.Hidden = True
        gzNoteUtente_Col.Width = 168

        gzOrdine_Col.Header.Caption = "Ordine"
        gzOrdine_Col.Header.VisiblePosition = 0
        gzOrdine_Col.Width = 108
        GestioneZone_Band0.Columns.AddRange(New Object() {gzCodice_Col, gzDescrizione_Col, gzId_Col, gzNoteUtente_Col, gzOrdine_Col})
        GestioneZone_Band0.Header.Caption = "Zone"
        Me.grdZone.DisplayLayout.BandsSerializer.Add(GestioneZone_Band0)
        Me.grdZone.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdZone.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdZone.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdZone.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdZone.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdZone.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdZone.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdZone.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdZone.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdZone.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdZone.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdZone.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdZone.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.grdZone.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdZone.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdZone.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdZone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdZone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdZone.Location = New System.Drawing.Point(0, 30)
        Me.grdZone.Name = "grdZone"
        Me.grdZone.Size = New System.Drawing.Size(588, 262)
        Me.grdZone.TabIndex = 13
        '
        'dsSalvataggio
        '
        Me.dsSalvataggio.DataSetName = "XSalvataggio"
        Me.dsSalvataggio.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsSalvataggio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbarZone
        '
        Me.tbarZone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarZone.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbZoneSep1, Me.tbbZoneNuovo, Me.tbbZoneSep2, Me.tbbZoneModifica, Me.tbbZoneSep3, Me.tbbZoneElimina, Me.tbbZoneSep4, Me.tbbZoneImm})
        Me.tbarZone.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarZone.DropDownArrows = True
        Me.tbarZone.ImageList = Me.ImageListFunzioni
        Me.tbarZone.Location = New System.Drawing.Point(0, 0)
        Me.tbarZone.Name = "tbarZone"
        Me.tbarZone.ShowToolTips = True
        Me.tbarZone.Size = New System.Drawing.Size(588, 30)
        Me.tbarZone.TabIndex = 12
        Me.tbarZone.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbZoneSep1
        '
        Me.tbbZoneSep1.ImageIndex = 0
        Me.tbbZoneSep1.Name = "tbbZoneSep1"
        Me.tbbZoneSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbZoneNuovo
        '
        Me.tbbZoneNuovo.ImageIndex = 0
        Me.tbbZoneNuovo.Name = "tbbZoneNuovo"
        Me.tbbZoneNuovo.Tag = "btnNuovoZone"
        Me.tbbZoneNuovo.Text = " Nuovo"
        '
        'tbbZoneSep2
        '
        Me.tbbZoneSep2.Name = "tbbZoneSep2"
        Me.tbbZoneSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbZoneModifica
        '
        Me.tbbZoneModifica.ImageIndex = 1
        Me.tbbZoneModifica.Name = "tbbZoneModifica"
        Me.tbbZoneModifica.Tag = "btnModificaZone"
        Me.tbbZoneModifica.Text = " Modifica"
        '
        'tbbZoneSep3
        '
        Me.tbbZoneSep3.Name = "tbbZoneSep3"
        Me.tbbZoneSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbZoneElimina
        '
        Me.tbbZoneElimina.ImageIndex = 2
        Me.tbbZoneElimina.Name = "tbbZoneElimina"
        Me.tbbZoneElimina.Tag = "btnEliminaZone"
        Me.tbbZoneElimina.Text = " Elimina"
        '
        'tbbZoneSep4
        '
        Me.tbbZoneSep4.Name = "tbbZoneSep4"
        Me.tbbZoneSep4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbZoneImm
        '
        Me.tbbZoneImm.ImageIndex = 4
        Me.tbbZoneImm.Name = "tbbZoneImm"
        Me.tbbZoneImm.Tag = "tbbZoneImm"
        Me.tbbZoneImm.Text = "Immagine"
        '
        'ImageListFunzioni
        '
        Me.ImageListFunzioni.ImageStream = CType(resources.GetObject("ImageListFunzioni.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListFunzioni.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListFunzioni.Images.SetKeyName(0, "")
        Me.ImageListFunzioni.Images.SetKeyName(1, "")
        Me.ImageListFunzioni.Images.SetKeyName(2, "")
        Me.ImageListFunzioni.Images.SetKeyName(3, "")
        Me.ImageListFunzioni.Images.SetKeyName(4, "")
        Me.ImageListFunzioni.Images.SetKeyName(5, "")
        Me.ImageListFunzioni.Images.SetKeyName(6, "")
        Me.ImageListFunzioni.Images.SetKeyName(7, "")
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.pbxAnteprima)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(588, 292)
        '
        'pbxAnteprima
        '
        Me.pbxAnteprima.BorderShadowColor = System.Drawing.Color.Empty
        Me.pbxAnteprima.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.pbxAnteprima.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbxAnteprima.Location = New System.Drawing.Point(0, 0)
        Me.pbxAnteprima.Name = "pbxAnteprima"
        Me.pbxAnteprima.Size = New System.Drawing.Size(588, 292)
        Me.pbxAnteprima.TabIndex = 2
        '
        'utcZone
        '
        Me.utcZone.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcZone.Controls.Add(Me.UltraTabPageControl1)
        Me.utcZone.Controls.Add(Me.UltraTabPageControl2)
        Me.utcZone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcZone.Location = New System.Drawing.Point(0, 0)
        Me.utcZone.Name = "utcZone"
        Me.utcZone.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcZone.Size = New System.Drawing.Size(592, 318)
        Me.utcZone.TabIndex = 18
        tabZone.Key = "tabZone"
        tabZone.TabPage = Me.UltraTabPageControl1
        tabZone.Text = "Zone"
        tabAnteprima.Key = "tabAnteprimaZone"
        tabAnteprima.TabPage = Me.UltraTabPageControl2
        tabAnteprima.Text = "Anteprima"
        Me.utcZone.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {tabZone, tabAnteprima})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnChiudi)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 19
        '
        'btnChiudi
        '
        Me.btnChiudi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChiudi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnChiudi.Location = New System.Drawing.Point(496, 12)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(88, 24)
        Me.btnChiudi.TabIndex = 1
        Me.btnChiudi.Text = "Chiudi"
        '
        'FrmZone
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcZone)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmZone"
        Me.ShowInTaskbar = False
        Me.Text = "Gestione Zone"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelImmagini.ResumeLayout(False)
        Me.PanelImmagini.PerformLayout()
        CType(Me.grdZone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.utcZone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcZone.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
