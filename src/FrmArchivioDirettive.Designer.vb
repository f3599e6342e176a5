Partial Class FrmArchivioDirettive
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents dsModulo As CynoRo.XModulo
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents btnAggiungi As System.Windows.Forms.Button
    Friend WithEvents utcArchivioDirettive As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents grdArchivioDirettive As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ImageListFunzioni As System.Windows.Forms.ImageList
    Friend WithEvents tbarArchivio As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Norme", -1)
        Dim Column0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norAnno")
        Dim Column00 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norCorrispondenza")
        Dim Column000 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norDescrizione")
        Dim Column0000 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norEn")
        Dim Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norIso")
        Dim Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norNumero")
        Dim Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norRevisione")
        Dim Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norTipoNorma")
        Dim Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norTitolo")
        Dim Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norUnicei")
        Dim Column7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NormeNormeParagrafi")
        Dim Column8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norRiferimentoCompleto", 0)
        Dim Band1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NormeNormeParagrafi", 0)
        Dim Column01 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norEn")
        Dim Column02 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norIso")
        Dim Column03 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norNumero")
        Dim Column04 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norRevisione")
        Dim Column05 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norUnicei")
        Dim Column06 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("npScopo")
        Dim Column07 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("npParagrafo")
        Dim Column009 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NormeParagrafiNormeParagrafi_RequisitiValutativi")
        Dim Column20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NormeParagrafiNormeParagrafi_RequisitiCompilativi")
        Dim Band2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NormeParagrafiNormeParagrafi_RequisitiValutativi", 1)
        Dim Column0001 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cvNumero")
        Dim Column0002 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norEn")
        Dim Column0003 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norIso")
        Dim Column0004 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norNumero")
        Dim Column0005 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norRevisione")
        Dim Column0006 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norUnicei")
        Dim Column0007 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("npParagrafo")
        Dim Column0008 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("rvNumero")
        Dim Column0009 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("sezNumero")
        Dim Band3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NormeParagrafiNormeParagrafi_RequisitiCompilativi", 1)
        Dim Column0010 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ccNumero")
        Dim Column0011 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norEn")
        Dim Column0012 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norIso")
        Dim Column0013 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norNumero")
        Dim Column0014 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norRevisione")
        Dim Column0015 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norUnicei")
        Dim Column0016 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("npParagrafo")
        Dim Column0017 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("rcNumero")
        Dim Column0018 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("sezNumero")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmArchivioDirettive))
        Dim ultraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.grdArchivioDirettive = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.tbarArchivio = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton()
        Me.ImageListFunzioni = New System.Windows.Forms.ImageList(Me.components)
        Me.utcArchivioDirettive = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.dsModulo = New CynoRo.XModulo()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.btnChiudi = New System.Windows.Forms.Button()
        Me.btnAggiungi = New System.Windows.Forms.Button()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.grdArchivioDirettive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utcArchivioDirettive, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcArchivioDirettive.SuspendLayout()
        CType(Me.dsModulo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.grdArchivioDirettive)
        Me.UltraTabPageControl1.Controls.Add(Me.tbarArchivio)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 292)
        '
        'grdArchivioDirettive
        '
        Me.grdArchivioDirettive.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdArchivioDirettive.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Column0.Header.VisiblePosition = 3
        Column0.Hidden = True
        Column0.Width = 55
        Column00.Header.VisiblePosition = 4
        Column00.Hidden = True
        Column00.Width = 70
        Column000.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Column000.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        Column000.Header.Caption = "Descrizione"
        Column000.Header.VisiblePosition = 5
        Column000.Hidden = True
        Column000.Width = 241
        Column0000.Header.VisiblePosition = 6
        Column0000.Hidden = True
        Column0000.Width = 70
        Column1.Header.VisiblePosition = 7
        Column1.Hidden = True
        Column1.Width = 84
        Column2.Header.VisiblePosition = 8
        Column2.Hidden = True
        Column2.Width = 96
        Column3.Header.VisiblePosition = 9
        Column3.Hidden = True
        Column3.Width = 113
        Column4.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Column4.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        Column4.Header.Caption = "Tipo"
        Column4.Header.VisiblePosition = 10
        Column4.Hidden = True
        Column4.Width = 228
        Column5.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Column5.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        Column5.Header.Caption = "Titolo"
        Column5.Header.VisiblePosition = 1
        Column5.Width = 415
        Column6.Header.Caption = "norUniCei"
        Column6.Header.VisiblePosition = 2
        Column6.Hidden = True
        Column6.Width = 195
        Column7.Header.VisiblePosition = 11
        Column8.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Column8.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        Column8.Header.Caption = "Riferimento"
        Column8.Header.VisiblePosition = 0
        Column8.Width = 171
        Band0.Columns.AddRange(New Object() {Column0, Column00, Column000, Column0000, Column1, Column2, Column3, Column4, Column5, Column6, Column7, Column8})
        Column01.Header.VisiblePosition = 0
        Column02.Header.VisiblePosition = 1
        Column03.Header.VisiblePosition = 2
        Column04.Header.VisiblePosition = 3
        Column05.Header.VisiblePosition = 4
        Column06.Header.VisiblePosition = 5
        Column07.Header.VisiblePosition = 6
        Column009.Header.VisiblePosition = 7
        Column20.Header.VisiblePosition = 8
        Band1.Columns.AddRange(New Object() {Column01, Column02, Column03, Column04, Column05, Column06, Column07, Column009, Column20})
        Column0001.Header.VisiblePosition = 0
        Column0002.Header.VisiblePosition = 1
        Column0003.Header.VisiblePosition = 2
        Column0004.Header.VisiblePosition = 3
        Column0005.Header.VisiblePosition = 4
        Column0006.Header.VisiblePosition = 5
        Column0007.Header.VisiblePosition = 6
        Column0008.Header.VisiblePosition = 7
        Column0009.Header.VisiblePosition = 8
        Band2.Columns.AddRange(New Object() {Column0001, Column0002, Column0003, Column0004, Column0005, Column0006, Column0007, Column0008, Column0009})
        Column0010.Header.VisiblePosition = 0
        Column0011.Header.VisiblePosition = 1
        Column0012.Header.VisiblePosition = 2
        Column0013.Header.VisiblePosition = 3
        Column0014.Header.VisiblePosition = 4
        Column0015.Header.VisiblePosition = 5
        Column0016.Header.VisiblePosition = 6
        Column0017.Header.VisiblePosition = 7
        Column0018.Header.VisiblePosition = 8
        Band3.Columns.AddRange(New Object() {Column0010, Column0011, Column0012, Column0013, Column0014, Column0015, Column0016, Column0017, Column0018})
        Me.grdArchivioDirettive.DisplayLayout.BandsSerializer.Add(Band0)
        Me.grdArchivioDirettive.DisplayLayout.BandsSerializer.Add(Band1)
        Me.grdArchivioDirettive.DisplayLayout.BandsSerializer.Add(Band2)
        Me.grdArchivioDirettive.DisplayLayout.BandsSerializer.Add(Band3)
        Me.grdArchivioDirettive.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.grdArchivioDirettive.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdArchivioDirettive.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdArchivioDirettive.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdArchivioDirettive.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdArchivioDirettive.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdArchivioDirettive.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdArchivioDirettive.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdArchivioDirettive.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdArchivioDirettive.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdArchivioDirettive.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdArchivioDirettive.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdArchivioDirettive.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdArchivioDirettive.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.grdArchivioDirettive.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdArchivioDirettive.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdArchivioDirettive.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdArchivioDirettive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdArchivioDirettive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdArchivioDirettive.Location = New System.Drawing.Point(0, 30)
        Me.grdArchivioDirettive.Name = "grdArchivioDirettive"
        Me.grdArchivioDirettive.Size = New System.Drawing.Size(588, 262)
        Me.grdArchivioDirettive.TabIndex = 14
        '
        'tbarArchivio
        '
        Me.tbarArchivio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarArchivio.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton3, Me.ToolBarButton4})
        Me.tbarArchivio.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarArchivio.DropDownArrows = True
        Me.tbarArchivio.ImageList = Me.ImageListFunzioni
        Me.tbarArchivio.Location = New System.Drawing.Point(0, 0)
        Me.tbarArchivio.Name = "tbarArchivio"
        Me.tbarArchivio.ShowToolTips = True
        Me.tbarArchivio.Size = New System.Drawing.Size(588, 30)
        Me.tbarArchivio.TabIndex = 13
        Me.tbarArchivio.TabStop = True
        Me.tbarArchivio.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.ImageIndex = 0
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "btnFiltro"
        Me.ToolBarButton2.Text = " Filtro"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.ImageIndex = 1
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Tag = "btnAnteprima"
        Me.ToolBarButton4.Text = " Anteprima"
        '
        'ImageListFunzioni
        '
        Me.ImageListFunzioni.ImageStream = CType(resources.GetObject("ImageListFunzioni.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListFunzioni.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListFunzioni.Images.SetKeyName(0, "")
        Me.ImageListFunzioni.Images.SetKeyName(1, "")
        '
        'utcArchivioDirettive
        '
        Me.utcArchivioDirettive.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcArchivioDirettive.Controls.Add(Me.UltraTabPageControl1)
        Me.utcArchivioDirettive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcArchivioDirettive.Location = New System.Drawing.Point(0, 0)
        Me.utcArchivioDirettive.Name = "utcArchivioDirettive"
        Me.utcArchivioDirettive.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcArchivioDirettive.Size = New System.Drawing.Size(592, 318)
        Me.utcArchivioDirettive.TabIndex = 10
        ultraTab1.TabPage = Me.UltraTabPageControl1
        ultraTab1.Text = "Direttive Comunitarie"
        Me.utcArchivioDirettive.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {ultraTab1})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'dsModulo
        '
        Me.dsModulo.DataSetName = "XModulo"
        Me.dsModulo.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsModulo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnChiudi)
        Me.PanelBottom.Controls.Add(Me.btnAggiungi)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 11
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
        'btnAggiungi
        '
        Me.btnAggiungi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAggiungi.Location = New System.Drawing.Point(392, 12)
        Me.btnAggiungi.Name = "btnAggiungi"
        Me.btnAggiungi.Size = New System.Drawing.Size(88, 24)
        Me.btnAggiungi.TabIndex = 0
        Me.btnAggiungi.Text = "Aggiungi..."
        '
        'FrmArchivioDirettive
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcArchivioDirettive)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "FrmArchivioDirettive"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Archivio"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.grdArchivioDirettive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utcArchivioDirettive, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcArchivioDirettive.ResumeLayout(False)
        CType(Me.dsModulo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
