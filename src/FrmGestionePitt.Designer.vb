Option Strict Off
Option Explicit On
Partial Class FrmGestionePitt
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestionePitt))
		Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptDescrizione")
		Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptlink")
		Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptCodice")
		Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptId")
		Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptNoteUtente")
		Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptOrdine", - 1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
		Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Pittogrammi", - 1)
		Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
		Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
		Me.PanelImmagini = New System.Windows.Forms.Panel
		Me.grdPittogrammi = New Infragistics.Win.UltraWinGrid.UltraGrid
		Me.dsSalvataggio = New CynoRo.XSalvataggio
		Me.tbarPittogrammi = New System.Windows.Forms.ToolBar
		Me.tbbPittSep1 = New System.Windows.Forms.ToolBarButton
		Me.tbbPittNuovo = New System.Windows.Forms.ToolBarButton
		Me.tbbPittSep2 = New System.Windows.Forms.ToolBarButton
		Me.tbbPittModifica = New System.Windows.Forms.ToolBarButton
		Me.tbbPittSep3 = New System.Windows.Forms.ToolBarButton
		Me.tbbPittElimina = New System.Windows.Forms.ToolBarButton
		Me.tbbPittSep4 = New System.Windows.Forms.ToolBarButton
		Me.tbbPittAnteprima = New System.Windows.Forms.ToolBarButton
		Me.ImageListFunzioni = New System.Windows.Forms.ImageList(Me.components)
		Me.utcPittogrammi = New Infragistics.Win.UltraWinTabControl.UltraTabControl
		Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
		Me.PanelBottom = New System.Windows.Forms.Panel
		Me.btnChiudi = New System.Windows.Forms.Button
		Me.UltraTabPageControl1.SuspendLayout()
		Me.PanelImmagini.SuspendLayout()
		CType(Me.grdPittogrammi, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.utcPittogrammi, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.utcPittogrammi.SuspendLayout()
		Me.PanelBottom.SuspendLayout()
		Me.SuspendLayout()
		'UltraTabPageControl1
		'
		Me.UltraTabPageControl1.Controls.Add(Me.PanelImmagini)
		Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
		Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
		Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 292)
		'
		'PanelImmagini
		'
		Me.PanelImmagini.Controls.Add(Me.grdPittogrammi)
		Me.PanelImmagini.Controls.Add(Me.tbarPittogrammi)
		Me.PanelImmagini.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PanelImmagini.Location = New System.Drawing.Point(0, 0)
		Me.PanelImmagini.Name = "PanelImmagini"
		Me.PanelImmagini.Size = New System.Drawing.Size(588, 292)
		Me.PanelImmagini.TabIndex = 0
		'
		'grdPittogrammi
		'
		Me.grdPittogrammi.Cursor = System.Windows.Forms.Cursors.Default
		Me.grdPittogrammi.DataSource = Me.dsSalvataggio.Pittogrammi
		Me.grdPittogrammi.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
		UltraGridColumn23.Header.Caption = "Descrizione"
		UltraGridColumn23.Header.VisiblePosition = 2
		UltraGridColumn23.Width = 176
		UltraGridColumn87.Header.Caption = "Link"
		UltraGridColumn87.Header.VisiblePosition = 3
		UltraGridColumn87.Width = 117
		UltraGridColumn106.Header.Caption = "Codice"
		UltraGridColumn106.Header.VisiblePosition = 1
		UltraGridColumn106.Width = 161
		UltraGridColumn107.Header.VisiblePosition = 4
		UltraGridColumn107.Hidden = True
		UltraGridColumn107.Width = 75
		UltraGridColumn108.Header.VisiblePosition = 5
		UltraGridColumn108.Hidden = True
		UltraGridColumn108.Width = 157
		UltraGridColumn109.Header.Caption = "Ordine"
		UltraGridColumn109.Header.VisiblePosition = 0
		UltraGridColumn109.Width = 113
		UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn23, UltraGridColumn87, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109})
		UltraGridBand6.Header.Caption = "Zone"
		Me.grdPittogrammi.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
		Me.grdPittogrammi.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
		Me.grdPittogrammi.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
		Me.grdPittogrammi.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
		Me.grdPittogrammi.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
		Me.grdPittogrammi.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
		Me.grdPittogrammi.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
		Me.grdPittogrammi.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
		Me.grdPittogrammi.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
		Me.grdPittogrammi.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
		Me.grdPittogrammi.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
		Me.grdPittogrammi.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
		Me.grdPittogrammi.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
		Me.grdPittogrammi.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
		Me.grdPittogrammi.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
		Me.grdPittogrammi.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
		Me.grdPittogrammi.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
		Me.grdPittogrammi.Dock = System.Windows.Forms.DockStyle.Fill
		Me.grdPittogrammi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grdPittogrammi.Location = New System.Drawing.Point(0, 30)
		Me.grdPittogrammi.Name = "grdPittogrammi"
		Me.grdPittogrammi.Size = New System.Drawing.Size(588, 262)
		Me.grdPittogrammi.TabIndex = 13
		'
		'dsSalvataggio
		'
		Me.dsSalvataggio.DataSetName = "XSalvataggio"
		Me.dsSalvataggio.Locale = New System.Globalization.CultureInfo("it-IT")
		Me.dsSalvataggio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'tbarPittogrammi
		'
		Me.tbarPittogrammi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.tbarPittogrammi.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbPittSep1, Me.tbbPittNuovo, Me.tbbPittSep2, Me.tbbPittModifica, Me.tbbPittSep3, Me.tbbPittElimina, Me.tbbPittSep4, Me.tbbPittAnteprima})
		Me.tbarPittogrammi.ButtonSize = New System.Drawing.Size(80, 16)
		Me.tbarPittogrammi.DropDownArrows = True
		Me.tbarPittogrammi.ImageList = Me.ImageListFunzioni
		Me.tbarPittogrammi.Location = New System.Drawing.Point(0, 0)
		Me.tbarPittogrammi.Name = "tbarPittogrammi"
		Me.tbarPittogrammi.ShowToolTips = True
		Me.tbarPittogrammi.Size = New System.Drawing.Size(588, 30)
		Me.tbarPittogrammi.TabIndex = 12
		Me.tbarPittogrammi.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
		'
		'tbbPittSep1
		'
		Me.tbbPittSep1.ImageIndex = 0
		Me.tbbPittSep1.Name = "tbbPittSep1"
		Me.tbbPittSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
		'
		'tbbPittNuovo
		'
		Me.tbbPittNuovo.ImageIndex = 0
		Me.tbbPittNuovo.Name = "tbbPittNuovo"
		Me.tbbPittNuovo.Tag = "btnNuovoPitt"
		Me.tbbPittNuovo.Text = " Nuovo"
		'
		'tbbPittSep2
		'
		Me.tbbPittSep2.Name = "tbbPittSep2"
		Me.tbbPittSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
		'
		'tbbPittModifica
		'
		Me.tbbPittModifica.ImageIndex = 1
		Me.tbbPittModifica.Name = "tbbPittModifica"
		Me.tbbPittModifica.Tag = "btnModificaPitt"
		Me.tbbPittModifica.Text = " Modifica"
		'
		'tbbPittSep3
		'
		Me.tbbPittSep3.Name = "tbbPittSep3"
		Me.tbbPittSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
		'
		'tbbPittElimina
		'
		Me.tbbPittElimina.ImageIndex = 2
		Me.tbbPittElimina.Name = "tbbPittElimina"
		Me.tbbPittElimina.Tag = "btnEliminaPitt"
		Me.tbbPittElimina.Text = " Elimina"
		'
		'tbbPittSep4
		'
		Me.tbbPittSep4.Name = "tbbPittSep4"
		Me.tbbPittSep4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
		'
		'tbbPittAnteprima
		'
		Me.tbbPittAnteprima.ImageIndex = 4
		Me.tbbPittAnteprima.Name = "tbbPittAnteprima"
		Me.tbbPittAnteprima.Tag = "btnAnteprimaPitt"
		Me.tbbPittAnteprima.Text = "Anteprima"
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
		'utcPittogrammi
		'
		Me.utcPittogrammi.Controls.Add(Me.UltraTabSharedControlsPage1)
		Me.utcPittogrammi.Controls.Add(Me.UltraTabPageControl1)
		Me.utcPittogrammi.Dock = System.Windows.Forms.DockStyle.Fill
		Me.utcPittogrammi.Location = New System.Drawing.Point(0, 0)
		Me.utcPittogrammi.Name = "utcPittogrammi"
		Me.utcPittogrammi.SharedControlsPage = Me.UltraTabSharedControlsPage1
		Me.utcPittogrammi.Size = New System.Drawing.Size(592, 318)
		Me.utcPittogrammi.TabIndex = 24
		UltraTab2.Key = "tabPittogrammi"
		UltraTab2.TabPage = Me.UltraTabPageControl1
		UltraTab2.Text = "Pittogrammi"
		Me.utcPittogrammi.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2})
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
		Me.PanelBottom.TabIndex = 25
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
		'FrmGestionePitt
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(592, 366)
		Me.Controls.Add(Me.utcPittogrammi)
		Me.Controls.Add(Me.PanelBottom)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "FrmGestionePitt"
		Me.Text = "Gestione Pittogrammi"
		Me.UltraTabPageControl1.ResumeLayout(False)
		Me.PanelImmagini.ResumeLayout(False)
		Me.PanelImmagini.PerformLayout()
		CType(Me.grdPittogrammi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.utcPittogrammi, System.ComponentModel.ISupportInitialize).EndInit()
		Me.utcPittogrammi.ResumeLayout(False)
		Me.PanelBottom.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents dsSalvataggio As CynoRo.XSalvataggio
	Friend WithEvents ImageListFunzioni As System.Windows.Forms.ImageList
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelImmagini As System.Windows.Forms.Panel
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents utcPittogrammi As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents grdPittogrammi As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tbarPittogrammi As System.Windows.Forms.ToolBar
    Friend WithEvents tbbPittSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittAnteprima As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbPittSep4 As System.Windows.Forms.ToolBarButton
#End Region
End Class
