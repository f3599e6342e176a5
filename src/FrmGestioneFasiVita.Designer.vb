Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Partial Class FrmGestioneFasiVita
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Band1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FasiVita", -1)
        Dim AppearanceFasiVita_fvDescrizione As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fvDescrizione")
        Dim AppearanceFasiVita_fvId As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fvId")
        Dim AppearanceFasiVita_fvNoteUtente As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fvNoteUtente")
        Dim AppearanceFasiVita_fvOrdine As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fvOrdine", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestioneFasiVita))
        Dim ultraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelImmagini = New System.Windows.Forms.Panel
        Me.grdFasiVita = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.dsSalvataggio = New CynoRo.XSalvataggio
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.btnChiudi = New System.Windows.Forms.Button
        Me.tbarFasiVita = New System.Windows.Forms.ToolBar
        Me.tbbFasiVitaSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbFasiVitaNuovo = New System.Windows.Forms.ToolBarButton
        Me.tbbFasiVitaSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbFasiVitaModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbFasiVitaSep3 = New System.Windows.Forms.ToolBarButton
        Me.tbbFasiVitaElimina = New System.Windows.Forms.ToolBarButton
        Me.ImageListFunzioni = New System.Windows.Forms.ImageList(Me.components)
        Me.utcFasiVita = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelImmagini.SuspendLayout()
        CType(Me.grdFasiVita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        CType(Me.utcFasiVita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcFasiVita.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.PanelImmagini)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 340)
        '
        'PanelImmagini
        '
        Me.PanelImmagini.Controls.Add(Me.grdFasiVita)
        Me.PanelImmagini.Controls.Add(Me.PanelBottom)
        Me.PanelImmagini.Controls.Add(Me.tbarFasiVita)
        Me.PanelImmagini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelImmagini.Location = New System.Drawing.Point(0, 0)
        Me.PanelImmagini.Name = "PanelImmagini"
        Me.PanelImmagini.Size = New System.Drawing.Size(588, 340)
        Me.PanelImmagini.TabIndex = 0
        '
        'grdFasiVita
        '
        Me.grdFasiVita.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdFasiVita.DataSource = Me.dsSalvataggio.FasiVita
        Me.grdFasiVita.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        AppearanceFasiVita_fvDescrizione.Header.Caption = "Descrizione"
        AppearanceFasiVita_fvDescrizione.Header.VisiblePosition = 1
        AppearanceFasiVita_fvDescrizione.Width = 366
        AppearanceFasiVita_fvId.Header.VisiblePosition = 2
        AppearanceFasiVita_fvId.Hidden = True
        AppearanceFasiVita_fvId.Width = 105
        AppearanceFasiVita_fvNoteUtente.Header.VisiblePosition = 3
        AppearanceFasiVita_fvNoteUtente.Hidden = True
        AppearanceFasiVita_fvNoteUtente.Width = 160
        AppearanceFasiVita_fvOrdine.Header.Caption = "Ordine"
        AppearanceFasiVita_fvOrdine.Header.VisiblePosition = 0
        AppearanceFasiVita_fvOrdine.Width = 201
        Band1.Columns.AddRange(New Object() {AppearanceFasiVita_fvDescrizione, AppearanceFasiVita_fvId, AppearanceFasiVita_fvNoteUtente, AppearanceFasiVita_fvOrdine})
        Me.grdFasiVita.DisplayLayout.BandsSerializer.Add(Band1)
        Me.grdFasiVita.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdFasiVita.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdFasiVita.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdFasiVita.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.grdFasiVita.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.grdFasiVita.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdFasiVita.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdFasiVita.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdFasiVita.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdFasiVita.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdFasiVita.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdFasiVita.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdFasiVita.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.grdFasiVita.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdFasiVita.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdFasiVita.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdFasiVita.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdFasiVita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdFasiVita.Location = New System.Drawing.Point(0, 30)
        Me.grdFasiVita.Name = "grdFasiVita"
        Me.grdFasiVita.Size = New System.Drawing.Size(588, 262)
        Me.grdFasiVita.TabIndex = 18
        '
        'dsSalvataggio
        '
        Me.dsSalvataggio.DataSetName = "XSalvataggio"
        Me.dsSalvataggio.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsSalvataggio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnChiudi)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 292)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(588, 48)
        Me.PanelBottom.TabIndex = 19
        '
        'btnChiudi
        '
        Me.btnChiudi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChiudi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnChiudi.Location = New System.Drawing.Point(492, 12)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(88, 24)
        Me.btnChiudi.TabIndex = 1
        Me.btnChiudi.Text = "Chiudi"
        '
        'tbarFasiVita
        '
        Me.tbarFasiVita.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarFasiVita.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbFasiVitaSep1, Me.tbbFasiVitaNuovo, Me.tbbFasiVitaSep2, Me.tbbFasiVitaModifica, Me.tbbFasiVitaSep3, Me.tbbFasiVitaElimina})
        Me.tbarFasiVita.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarFasiVita.DropDownArrows = True
        Me.tbarFasiVita.ImageList = Me.ImageListFunzioni
        Me.tbarFasiVita.Location = New System.Drawing.Point(0, 0)
        Me.tbarFasiVita.Name = "tbarFasiVita"
        Me.tbarFasiVita.ShowToolTips = True
        Me.tbarFasiVita.Size = New System.Drawing.Size(588, 30)
        Me.tbarFasiVita.TabIndex = 12
        Me.tbarFasiVita.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbFasiVitaSep1
        '
        Me.tbbFasiVitaSep1.ImageIndex = 0
        Me.tbbFasiVitaSep1.Name = "tbbFasiVitaSep1"
        Me.tbbFasiVitaSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFasiVitaNuovo
        '
        Me.tbbFasiVitaNuovo.ImageIndex = 0
        Me.tbbFasiVitaNuovo.Name = "tbbFasiVitaNuovo"
        Me.tbbFasiVitaNuovo.Tag = "btnNuovoFasiVita"
        Me.tbbFasiVitaNuovo.Text = " Nuovo"
        '
        'tbbFasiVitaSep2
        '
        Me.tbbFasiVitaSep2.Name = "tbbFasiVitaSep2"
        Me.tbbFasiVitaSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFasiVitaModifica
        '
        Me.tbbFasiVitaModifica.ImageIndex = 1
        Me.tbbFasiVitaModifica.Name = "tbbFasiVitaModifica"
        Me.tbbFasiVitaModifica.Tag = "btnModificaFasiVita"
        Me.tbbFasiVitaModifica.Text = " Modifica"
        '
        'tbbFasiVitaSep3
        '
        Me.tbbFasiVitaSep3.Name = "tbbFasiVitaSep3"
        Me.tbbFasiVitaSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbFasiVitaElimina
        '
        Me.tbbFasiVitaElimina.ImageIndex = 2
        Me.tbbFasiVitaElimina.Name = "tbbFasiVitaElimina"
        Me.tbbFasiVitaElimina.Tag = "btnEliminaFasiVita"
        Me.tbbFasiVitaElimina.Text = " Elimina"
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
        'utcFasiVita
        '
        Me.utcFasiVita.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcFasiVita.Controls.Add(Me.UltraTabPageControl1)
        Me.utcFasiVita.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcFasiVita.Location = New System.Drawing.Point(0, 0)
        Me.utcFasiVita.Name = "utcFasiVita"
        Me.utcFasiVita.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcFasiVita.Size = New System.Drawing.Size(592, 366)
        Me.utcFasiVita.TabIndex = 23
        ultraTab1.Key = "tabFasiVita"
        ultraTab1.TabPage = Me.UltraTabPageControl1
        ultraTab1.Text = "Fasi di Vita"
        Me.utcFasiVita.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {ultraTab1})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 340)
        '
        'FrmGestioneFasiVita
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcFasiVita)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmGestioneFasiVita"
        Me.Text = "Gestione Fasi di Vita"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelImmagini.ResumeLayout(False)
        Me.PanelImmagini.PerformLayout()
        CType(Me.grdFasiVita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        CType(Me.utcFasiVita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcFasiVita.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dsSalvataggio As CynoRo.XSalvataggio
    Friend WithEvents ImageListFunzioni As System.Windows.Forms.ImageList
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelImmagini As System.Windows.Forms.Panel
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents utcFasiVita As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents grdFasiVita As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tbarFasiVita As System.Windows.Forms.ToolBar
    Friend WithEvents tbbFasiVitaSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFasiVitaNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFasiVitaSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFasiVitaModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFasiVitaSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbFasiVitaElimina As System.Windows.Forms.ToolBarButton
End Class
