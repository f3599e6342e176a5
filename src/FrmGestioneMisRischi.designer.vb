<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGestioneMisRischi
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents dsSalvataggio As XSalvataggio
    Friend WithEvents tbbMisRischiSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbMisRischiNuovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbMisRischiSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbMisRischiModifica As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbMisRischiSep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbMisRischiElimina As System.Windows.Forms.ToolBarButton
    Friend WithEvents ImageListFunzioni As System.Windows.Forms.ImageList
    Friend WithEvents utcMisRischi As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelImmagini As System.Windows.Forms.Panel
    Friend WithEvents tbarMisRischi As System.Windows.Forms.ToolBar
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
    Friend WithEvents grdMisRischi As Infragistics.Win.UltraWinGrid.UltraGrid

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestioneMisRischi))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MisRischio", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("mrTipologia")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("mrLink")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("mrId")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("mrNoteUtente")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("mrOrdine", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelImmagini = New System.Windows.Forms.Panel()
        Me.grdMisRischi = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.dsSalvataggio = New XSalvataggio()
        tbarMisRischi = New System.Windows.Forms.ToolBar()
        Me.tbbMisRischiSep1 = New System.Windows.Forms.ToolBarButton()
        Me.tbbMisRischiNuovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbMisRischiSep2 = New System.Windows.Forms.ToolBarButton()
        Me.tbbMisRischiModifica = New System.Windows.Forms.ToolBarButton()
        Me.tbbMisRischiSep3 = New System.Windows.Forms.ToolBarButton()
        Me.tbbMisRischiElimina = New System.Windows.Forms.ToolBarButton()
        Me.ImageListFunzioni = New System.Windows.Forms.ImageList(Me.components)
        Me.utcMisRischi = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.btnChiudi = New System.Windows.Forms.Button()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.PanelImmagini.SuspendLayout()
        CType(Me.grdMisRischi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utcMisRischi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcMisRischi.SuspendLayout()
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
        Me.PanelImmagini.Controls.Add(Me.grdMisRischi)
        Me.PanelImmagini.Controls.Add(tbarMisRischi)
        Me.PanelImmagini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelImmagini.Location = New System.Drawing.Point(0, 0)
        Me.PanelImmagini.Name = "PanelImmagini"
        Me.PanelImmagini.Size = New System.Drawing.Size(588, 292)
        Me.PanelImmagini.TabIndex = 0
        '
        'grdMisRischi
        '
        Me.grdMisRischi.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdMisRischi.DataSource = Me.dsSalvataggio.MisRischio
        Me.grdMisRischi.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.AddButtonCaption = "Misure Rischi"
        UltraGridColumn1.Header.Caption = "Tipologia"
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Width = 213
        UltraGridColumn2.Header.Caption = "Link"
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Width = 234
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 70
        UltraGridColumn4.Header.Caption = "Note Utente"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 159
        UltraGridColumn5.Header.Caption = "Ordine"
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Width = 120
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        UltraGridBand1.Header.Caption = "Zone"
        Me.grdMisRischi.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdMisRischi.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdMisRischi.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdMisRischi.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdMisRischi.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdMisRischi.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdMisRischi.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdMisRischi.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.grdMisRischi.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdMisRischi.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Me.grdMisRischi.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdMisRischi.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdMisRischi.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdMisRischi.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.grdMisRischi.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdMisRischi.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.grdMisRischi.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdMisRischi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdMisRischi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMisRischi.Location = New System.Drawing.Point(0, 30)
        Me.grdMisRischi.Name = "grdMisRischi"
        Me.grdMisRischi.Size = New System.Drawing.Size(588, 262)
        Me.grdMisRischi.TabIndex = 13
        '
        'dsSalvataggio
        '
        Me.dsSalvataggio.DataSetName = "XSalvataggio"
        Me.dsSalvataggio.Locale = New System.Globalization.CultureInfo("it-IT")
        Me.dsSalvataggio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbarMisRischi
        '
        tbarMisRischi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        tbarMisRischi.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbMisRischiSep1, Me.tbbMisRischiNuovo, Me.tbbMisRischiSep2, Me.tbbMisRischiModifica, Me.tbbMisRischiSep3, Me.tbbMisRischiElimina})
        tbarMisRischi.ButtonSize = New System.Drawing.Size(80, 16)
        tbarMisRischi.DropDownArrows = True
        tbarMisRischi.ImageList = Me.ImageListFunzioni
        tbarMisRischi.Location = New System.Drawing.Point(0, 0)
        tbarMisRischi.Name = "tbarMisRischi"
        tbarMisRischi.ShowToolTips = True
        tbarMisRischi.Size = New System.Drawing.Size(588, 30)
        tbarMisRischi.TabIndex = 12
        tbarMisRischi.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'tbbMisRischiSep1
        '
        Me.tbbMisRischiSep1.ImageIndex = 0
        Me.tbbMisRischiSep1.Name = "tbbMisRischiSep1"
        Me.tbbMisRischiSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbMisRischiNuovo
        '
        Me.tbbMisRischiNuovo.ImageIndex = 0
        Me.tbbMisRischiNuovo.Name = "tbbMisRischiNuovo"
        Me.tbbMisRischiNuovo.Tag = "btnNuovoMisRischi"
        Me.tbbMisRischiNuovo.Text = " Nuovo"
        '
        'tbbMisRischiSep2
        '
        Me.tbbMisRischiSep2.Name = "tbbMisRischiSep2"
        Me.tbbMisRischiSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbMisRischiModifica
        '
        Me.tbbMisRischiModifica.ImageIndex = 1
        Me.tbbMisRischiModifica.Name = "tbbMisRischiModifica"
        Me.tbbMisRischiModifica.Tag = "btnModificaMisRischi"
        Me.tbbMisRischiModifica.Text = " Modifica"
        '
        'tbbMisRischiSep3
        '
        Me.tbbMisRischiSep3.Name = "tbbMisRischiSep3"
        Me.tbbMisRischiSep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbMisRischiElimina
        '
        Me.tbbMisRischiElimina.ImageIndex = 2
        Me.tbbMisRischiElimina.Name = "tbbMisRischiElimina"
        Me.tbbMisRischiElimina.Tag = "btnEliminaMisRischi"
        Me.tbbMisRischiElimina.Text = " Elimina"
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
        'utcMisRischi
        '
        Me.utcMisRischi.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcMisRischi.Controls.Add(Me.UltraTabPageControl1)
        Me.utcMisRischi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcMisRischi.Location = New System.Drawing.Point(0, 0)
        Me.utcMisRischi.Name = "utcMisRischi"
        Me.utcMisRischi.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcMisRischi.Size = New System.Drawing.Size(592, 318)
        Me.utcMisRischi.TabIndex = 22
        UltraTab1.Key = "tabMisRischi"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Misure dei Rischi"
        Me.utcMisRischi.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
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
        Me.PanelBottom.TabIndex = 23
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
        'FrmGestioneMisRischi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.utcMisRischi)
        Me.Controls.Add(Me.PanelBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmGestioneMisRischi"
        Me.Text = "Gestione Misure Riduzione dei Rischi"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.PanelImmagini.ResumeLayout(False)
        Me.PanelImmagini.PerformLayout()
        CType(Me.grdMisRischi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utcMisRischi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcMisRischi.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
