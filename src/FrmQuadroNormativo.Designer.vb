<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmQuadroNormativo
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Disposizioni", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("disId")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("disOrdine")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("disRiferimento")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("disTipo")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("disTitolo")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmQuadroNormativo))
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Direttive", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dirId")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dirOrdine")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dirRiferimento")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dirTipo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dirTitolo")
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Norme", -1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norId")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norOrdine")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norRiferimento")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norTipo")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("norTitolo")
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdQuadroDisposizioni = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbarQuadroDisposizioni = New System.Windows.Forms.ToolBar
        Me.tbbQuadroDisposizioniSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDisposizioniNuovo = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDisposizioniSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDisposizioniModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDisposizioniSep3 = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDisposizioniElimina = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDisposizioniSep4 = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDisposizioniArchivio = New System.Windows.Forms.ToolBarButton
        Me.ImageListFunzioni = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdQuadroDirettive = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbarQuadroDirettive = New System.Windows.Forms.ToolBar
        Me.tbbQuadroDirettiveSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDirettiveNuovo = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDirettiveSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDirettiveModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDirettiveSep3 = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDirettiveElimina = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDirettiveSep4 = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroDirettiveArchivio = New System.Windows.Forms.ToolBarButton
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PanelImmagini = New System.Windows.Forms.Panel
        Me.grdQuadroNormativo = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tbarQuadroNormativo = New System.Windows.Forms.ToolBar
        Me.tbbQuadroNormativoSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroNormativoNuovo = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroNormativoSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroNormativoModifica = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroNormativoSep3 = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroNormativoElimina = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroNormativoSep4 = New System.Windows.Forms.ToolBarButton
        Me.tbbQuadroNormativoArchivio = New System.Windows.Forms.ToolBarButton
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.btnChiudi = New System.Windows.Forms.Button
        Me.utcQuadroNormativo = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.dsSalvataggio = New CynoRo.XSalvataggio
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.grdQuadroDisposizioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.grdQuadroDirettive, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelImmagini.SuspendLayout()
        CType(Me.grdQuadroNormativo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        CType(Me.utcQuadroNormativo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcQuadroNormativo.SuspendLayout()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.grdQuadroDisposizioni)
        Me.UltraTabPageControl3.Controls.Add(Me.tbarQuadroDisposizioni)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(588, 292)
        '
        'grdQuadroDisposizioni
        '
        Me.grdQuadroDisposizioni.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdQuadroDisposizioni.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.Width = 78
        UltraGridColumn8.Header.Caption = "Ordine"
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.Width = 132
        UltraGridColumn9.Header.Caption = "Riferimento"
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridColumn9.Width = 222
        UltraGridColumn10.Header.VisiblePosition = 3
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.Width = 158
        UltraGridColumn11.Header.Caption = "Titolo"
        UltraGridColumn11.Header.VisiblePosition = 4
        UltraGridColumn11.Width = 213
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        Me.grdQuadroDisposizioni.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.grdQuadroDisposizioni.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdQuadroDisposizioni.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdQuadroDisposizioni.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdQuadroDisposizioni.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdQuadroDisposizioni.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdQuadroDisposizioni.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdQuadroDisposizioni.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdQuadroDisposizioni.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdQuadroDisposizioni.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdQuadroDisposizioni.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdQuadroDisposizioni.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdQuadroDisposizioni.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdQuadroDisposizioni.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.grdQuadroDisposizioni.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdQuadroDisposizioni.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdQuadroDisposizioni.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdQuadroDisposizioni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdQuadroDisposizioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdQuadroDisposizioni.Location = New System.Drawing.Point(0, 30)
        Me.grdQuadroDisposizioni.Name = "grdQuadroDisposizioni"
        Me.grdQuadroDisposizioni.Size = New System.Drawing.Size(588, 262)
        Me.grdQuadroDisposizioni.TabIndex = 17
        '
        'tbarQuadroDisposizioni
        '
        Me.tbarQuadroDisposizioni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarQuadroDisposizioni.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbQuadroDisposizioniSep1, Me.tbbQuadroDisposizioniNuovo, Me.tbbQuadroDisposizioniSep2, Me.tbbQuadroDisposizioniModifica, Me.tbbQuadroDisposizioniSep3, Me.tbbQuadroDisposizioniElimina, Me.tbbQuadroDisposizioniSep4, Me.tbbQuadroDisposizioniArchivio})
        Me.tbarQuadroDisposizioni.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarQuadroDisposizioni.DropDownArrows = True
        Me.tbarQuadroDisposizioni.ImageList = Me.ImageListFunzioni
        Me.tbarQuadroDisposizioni.Location = New System.Drawing.Point(0, 0)
        Me.tbarQuadroDisposizioni.Name = "tbarQuadroDisposizioni"
        Me.tbarQuadroDisposizioni.ShowToolTips = True
        Me.tbarQuadroDisposizioni.Size = New System.Drawing.Size(588, 30)
        Me.tbarQuadroDisposizioni.TabIndex = 16
        Me.tbarQuadroDisposizioni.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbQuadroDisposizioniSep1
        '
        Me.tbbQuadroDisposizioniSep1.Name = "tbbQuadroDisposizioniSep1"
        Me.tbbQuadroDisposizioniSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbQuadroDisposizioniNuovo
        '
        Me.tbbQuadroDisposizioniNuovo.ImageIndex = 0
        Me.tbbQuadroDisposizioniNuovo.Name = "tbbQuadroDisposizioniNuovo"
        Me.tbbQuadroDisposizioniNuovo.Tag = "btnNuovoQuadroDisposizioni"
        Me.tbbQuadroDisposizioniNuovo.Text = " Nuovo"
        '
        'tbbQuadroDisposizioniSep2
        '
        Me.tbbQuadroDisposizioniSep2.Name = "tbbQuadroDisposizioniSep2"
        Me.tbbQuadroDisposizioniSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbQuadroDisposizioniModifica
        '
        Me.tbbQuadroDisposizioniModifica.ImageIndex = 1
        Me.tbbQuadroDisposizioniModifica.Name = "tbbQuadroDisposizioniModifica"
        Me.tbbQuadroDisposizioniModifica.Tag = "btnModificaQuadroDisposizioni"
        Me.tbbQuadroDisposizioniModifica.Text = " Modifica"
        '
        'tbbQuadroDisposizioniSep3
        '
        Me.tbbQuadroDisposizioniSep3.Name = "tbbQuadroDisposizioniSep3"
        Me.tbbQuadroDisposizioniSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbQuadroDisposizioniElimina
        '
        Me.tbbQuadroDisposizioniElimina.ImageIndex = 2
        Me.tbbQuadroDisposizioniElimina.Name = "tbbQuadroDisposizioniElimina"
        Me.tbbQuadroDisposizioniElimina.Tag = "btnEliminaQuadroDisposizioni"
        Me.tbbQuadroDisposizioniElimina.Text = " Elimina"
        '
        'tbbQuadroDisposizioniSep4
        '
        Me.tbbQuadroDisposizioniSep4.Name = "tbbQuadroDisposizioniSep4"
        Me.tbbQuadroDisposizioniSep4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbQuadroDisposizioniArchivio
        '
        Me.tbbQuadroDisposizioniArchivio.ImageIndex = 5
        Me.tbbQuadroDisposizioniArchivio.Name = "tbbQuadroDisposizioniArchivio"
        Me.tbbQuadroDisposizioniArchivio.Tag = "btnArchivioQuadroDisposizioni"
        Me.tbbQuadroDisposizioniArchivio.Text = " Archivio"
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
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.grdQuadroDirettive)
        Me.UltraTabPageControl2.Controls.Add(Me.tbarQuadroDirettive)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(588, 292)
        '
        'grdQuadroDirettive
        '
        Me.grdQuadroDirettive.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdQuadroDirettive.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 81
        UltraGridColumn2.Header.Caption = "Ordine"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 125
        UltraGridColumn3.Header.Caption = "Riferimento"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 216
        UltraGridColumn4.Header.Caption = "Tipo"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 156
        UltraGridColumn5.Header.Caption = "Titolo"
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.Width = 209
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.grdQuadroDirettive.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.grdQuadroDirettive.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdQuadroDirettive.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdQuadroDirettive.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdQuadroDirettive.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdQuadroDirettive.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdQuadroDirettive.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdQuadroDirettive.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdQuadroDirettive.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdQuadroDirettive.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdQuadroDirettive.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdQuadroDirettive.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdQuadroDirettive.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdQuadroDirettive.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.grdQuadroDirettive.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdQuadroDirettive.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdQuadroDirettive.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdQuadroDirettive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdQuadroDirettive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdQuadroDirettive.Location = New System.Drawing.Point(0, 30)
        Me.grdQuadroDirettive.Name = "grdQuadroDirettive"
        Me.grdQuadroDirettive.Size = New System.Drawing.Size(588, 262)
        Me.grdQuadroDirettive.TabIndex = 15
        '
        'tbarQuadroDirettive
        '
        Me.tbarQuadroDirettive.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarQuadroDirettive.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbQuadroDirettiveSep1, Me.tbbQuadroDirettiveNuovo, Me.tbbQuadroDirettiveSep2, Me.tbbQuadroDirettiveModifica, Me.tbbQuadroDirettiveSep3, Me.tbbQuadroDirettiveElimina, Me.tbbQuadroDirettiveSep4, Me.tbbQuadroDirettiveArchivio})
        Me.tbarQuadroDirettive.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarQuadroDirettive.DropDownArrows = True
        Me.tbarQuadroDirettive.ImageList = Me.ImageListFunzioni
        Me.tbarQuadroDirettive.Location = New System.Drawing.Point(0, 0)
        Me.tbarQuadroDirettive.Name = "tbarQuadroDirettive"
        Me.tbarQuadroDirettive.ShowToolTips = True
        Me.tbarQuadroDirettive.Size = New System.Drawing.Size(588, 30)
        Me.tbarQuadroDirettive.TabIndex = 14
        Me.tbarQuadroDirettive.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbQuadroDirettiveSep1
        '
        Me.tbbQuadroDirettiveSep1.Name = "tbbQuadroDirettiveSep1"
        Me.tbbQuadroDirettiveSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbQuadroDirettiveNuovo
        '
        Me.tbbQuadroDirettiveNuovo.ImageIndex = 0
        Me.tbbQuadroDirettiveNuovo.Name = "tbbQuadroDirettiveNuovo"
        Me.tbbQuadroDirettiveNuovo.Tag = "btnNuovoQuadroDirettive"
        Me.tbbQuadroDirettiveNuovo.Text = " Nuovo"
        '
        'tbbQuadroDirettiveSep2
        '
        Me.tbbQuadroDirettiveSep2.Name = "tbbQuadroDirettiveSep2"
        Me.tbbQuadroDirettiveSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbQuadroDirettiveModifica
        '
        Me.tbbQuadroDirettiveModifica.ImageIndex = 1
        Me.tbbQuadroDirettiveModifica.Name = "tbbQuadroDirettiveModifica"
        Me.tbbQuadroDirettiveModifica.Tag = "btnModificaQuadroDirettive"
        Me.tbbQuadroDirettiveModifica.Text = " Modifica"
        '
        'tbbQuadroDirettiveSep3
        '
        Me.tbbQuadroDirettiveSep3.Name = "tbbQuadroDirettiveSep3"
        Me.tbbQuadroDirettiveSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbQuadroDirettiveElimina
        '
        Me.tbbQuadroDirettiveElimina.ImageIndex = 2
        Me.tbbQuadroDirettiveElimina.Name = "tbbQuadroDirettiveElimina"
        Me.tbbQuadroDirettiveElimina.Tag = "btnEliminaQuadroDirettive"
        Me.tbbQuadroDirettiveElimina.Text = " Elimina"
        '
        'tbbQuadroDirettiveSep4
        '
        Me.tbbQuadroDirettiveSep4.Name = "tbbQuadroDirettiveSep4"
        Me.tbbQuadroDirettiveSep4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbQuadroDirettiveArchivio
        '
        Me.tbbQuadroDirettiveArchivio.ImageIndex = 5
        Me.tbbQuadroDirettiveArchivio.Name = "tbbQuadroDirettiveArchivio"
        Me.tbbQuadroDirettiveArchivio.Tag = "btnArchivioQuadroDirettive"
        Me.tbbQuadroDirettiveArchivio.Text = " Archivio"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.PanelImmagini)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(588, 292)
        '
        'PanelImmagini
        '
        Me.PanelImmagini.Controls.Add(Me.grdQuadroNormativo)
        Me.PanelImmagini.Controls.Add(Me.tbarQuadroNormativo)
        Me.PanelImmagini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelImmagini.Location = New System.Drawing.Point(0, 0)
        Me.PanelImmagini.Name = "PanelImmagini"
        Me.PanelImmagini.Size = New System.Drawing.Size(588, 292)
        Me.PanelImmagini.TabIndex = 0
        '
        'grdQuadroNormativo
        '
        Me.grdQuadroNormativo.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdQuadroNormativo.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn12.Header.VisiblePosition = 0
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.Width = 67
        UltraGridColumn13.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn13.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn13.Header.Caption = "Ordine"
        UltraGridColumn13.Header.VisiblePosition = 1
        UltraGridColumn13.Width = 92
        UltraGridColumn14.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn14.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn14.Header.Caption = "Riferimento"
        UltraGridColumn14.Header.VisiblePosition = 2
        UltraGridColumn14.Width = 154
        UltraGridColumn15.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn15.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn15.Header.Caption = "Tipo"
        UltraGridColumn15.Header.VisiblePosition = 4
        UltraGridColumn15.Width = 150
        UltraGridColumn16.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn16.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn16.Header.Caption = "Titolo"
        UltraGridColumn16.Header.VisiblePosition = 3
        UltraGridColumn16.Width = 154
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        Me.grdQuadroNormativo.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdQuadroNormativo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdQuadroNormativo.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdQuadroNormativo.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdQuadroNormativo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdQuadroNormativo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdQuadroNormativo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdQuadroNormativo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdQuadroNormativo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdQuadroNormativo.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdQuadroNormativo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdQuadroNormativo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdQuadroNormativo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdQuadroNormativo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.grdQuadroNormativo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdQuadroNormativo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdQuadroNormativo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdQuadroNormativo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdQuadroNormativo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdQuadroNormativo.Location = New System.Drawing.Point(0, 30)
        Me.grdQuadroNormativo.Name = "grdQuadroNormativo"
        Me.grdQuadroNormativo.Size = New System.Drawing.Size(588, 262)
        Me.grdQuadroNormativo.TabIndex = 13
        '
        'tbarQuadroNormativo
        '
        Me.tbarQuadroNormativo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbarQuadroNormativo.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbQuadroNormativoSep1, Me.tbbQuadroNormativoNuovo, Me.tbbQuadroNormativoSep2, Me.tbbQuadroNormativoModifica, Me.tbbQuadroNormativoSep3, Me.tbbQuadroNormativoElimina, Me.tbbQuadroNormativoSep4, Me.tbbQuadroNormativoArchivio})
        Me.tbarQuadroNormativo.ButtonSize = New System.Drawing.Size(80, 16)
        Me.tbarQuadroNormativo.DropDownArrows = True
        Me.tbarQuadroNormativo.ImageList = Me.ImageListFunzioni
        Me.tbarQuadroNormativo.Location = New System.Drawing.Point(0, 0)
        Me.tbarQuadroNormativo.Name = "tbarQuadroNormativo"
        Me.tbarQuadroNormativo.ShowToolTips = True
        Me.tbarQuadroNormativo.Size = New System.Drawing.Size(588, 30)
        Me.tbarQuadroNormativo.TabIndex = 12
        Me.tbarQuadroNormativo.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbQuadroNormativoSep1
        '
        Me.tbbQuadroNormativoSep1.Name = "tbbQuadroNormativoSep1"
        Me.tbbQuadroNormativoSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbQuadroNormativoNuovo
        '
        Me.tbbQuadroNormativoNuovo.ImageIndex = 0
        Me.tbbQuadroNormativoNuovo.Name = "tbbQuadroNormativoNuovo"
        Me.tbbQuadroNormativoNuovo.Tag = "btnNuovoQuadroNormativo"
        Me.tbbQuadroNormativoNuovo.Text = " Nuovo"
        '
        'tbbQuadroNormativoSep2
        '
        Me.tbbQuadroNormativoSep2.Name = "tbbQuadroNormativoSep2"
        Me.tbbQuadroNormativoSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbQuadroNormativoModifica
        '
        Me.tbbQuadroNormativoModifica.ImageIndex = 1
        Me.tbbQuadroNormativoModifica.Name = "tbbQuadroNormativoModifica"
        Me.tbbQuadroNormativoModifica.Tag = "btnModificaQuadroNormativo"
        Me.tbbQuadroNormativoModifica.Text = " Modifica"
        '
        'tbbQuadroNormativoSep3
        '
        Me.tbbQuadroNormativoSep3.Name = "tbbQuadroNormativoSep3"
        Me.tbbQuadroNormativoSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbQuadroNormativoElimina
        '
        Me.tbbQuadroNormativoElimina.ImageIndex = 2
        Me.tbbQuadroNormativoElimina.Name = "tbbQuadroNormativoElimina"
        Me.tbbQuadroNormativoElimina.Tag = "btnEliminaQuadroNormativo"
        Me.tbbQuadroNormativoElimina.Text = " Elimina"
        '
        'tbbQuadroNormativoSep4
        '
        Me.tbbQuadroNormativoSep4.Name = "tbbQuadroNormativoSep4"
        Me.tbbQuadroNormativoSep4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbQuadroNormativoArchivio
        '
        Me.tbbQuadroNormativoArchivio.ImageIndex = 5
        Me.tbbQuadroNormativoArchivio.Name = "tbbQuadroNormativoArchivio"
        Me.tbbQuadroNormativoArchivio.Tag = "btnArchivioQuadroNormativo"
        Me.tbbQuadroNormativoArchivio.Text = " Archivio"
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnChiudi)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 318)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(592, 48)
        Me.PanelBottom.TabIndex = 13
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
        'utcQuadroNormativo
        '
        Me.utcQuadroNormativo.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcQuadroNormativo.Controls.Add(Me.UltraTabPageControl1)
        Me.utcQuadroNormativo.Controls.Add(Me.UltraTabPageControl2)
        Me.utcQuadroNormativo.Controls.Add(Me.UltraTabPageControl3)
        Me.utcQuadroNormativo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcQuadroNormativo.Location = New System.Drawing.Point(0, 0)
        Me.utcQuadroNormativo.Name = "utcQuadroNormativo"
        Me.utcQuadroNormativo.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcQuadroNormativo.Size = New System.Drawing.Size(592, 318)
        Me.utcQuadroNormativo.TabIndex = 12
        UltraTab2.Key = "tabDisposizioni"
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "Disposizioni di legge"
        UltraTab1.Key = "tabDirettive"
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Direttive Comunitarie"
        UltraTab3.Key = "tabNorme"
        UltraTab3.TabPage = Me.UltraTabPageControl1
        UltraTab3.Text = "Norme Tecniche Armonizzate"
        Me.utcQuadroNormativo.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab1, UltraTab3})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(588, 292)
        '
        'dsSalvataggio
        '
        Me.dsSalvataggio.DataSetName = "XSalvataggio"
        Me.dsSalvataggio.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsSalvataggio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FrmQuadroNormativo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnChiudi
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcQuadroNormativo)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "FrmQuadroNormativo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Quadro Normativo"
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.grdQuadroDisposizioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.grdQuadroDirettive, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelImmagini.ResumeLayout(False)
        Me.PanelImmagini.PerformLayout()
        CType(Me.grdQuadroNormativo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        CType(Me.utcQuadroNormativo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcQuadroNormativo.ResumeLayout(False)
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents utcQuadroNormativo As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelImmagini As System.Windows.Forms.Panel
    Friend WithEvents ImageListFunzioni As System.Windows.Forms.ImageList
    Friend WithEvents tbarQuadroNormativo As System.Windows.Forms.ToolBar
    Friend WithEvents tbbQuadroNormativoSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroNormativoNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroNormativoSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroNormativoModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroNormativoSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroNormativoElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroNormativoSep4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroNormativoArchivio As System.Windows.Forms.ToolBarButton
    Friend WithEvents grdQuadroNormativo As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents dsSalvataggio As CynoRo.XSalvataggio
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents grdQuadroDirettive As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tbarQuadroDirettive As System.Windows.Forms.ToolBar
    Friend WithEvents tbbQuadroDirettiveSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDirettiveNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDirettiveSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDirettiveModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDirettiveSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDirettiveElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDirettiveSep4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDirettiveArchivio As System.Windows.Forms.ToolBarButton
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tbarQuadroDisposizioni As System.Windows.Forms.ToolBar
    Friend WithEvents tbbQuadroDisposizioniSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDisposizioniNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDisposizioniSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDisposizioniModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDisposizioniSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDisposizioniElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDisposizioniSep4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbQuadroDisposizioniArchivio As System.Windows.Forms.ToolBarButton
    Friend WithEvents grdQuadroDisposizioni As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
